' Declares, on this SOAP HTTP client proxy class, one public event for each remote operation on
' Excel export data, work orders, stop and function codes, statistics and GT machine information.
' Each event is typed by its own handler delegate. Subscribers attach with AddHandler or
' WithEvents and Handles, and receive the arguments that delegate defines.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The _3_0_N and _3_0_R variants are separate events with separate delegates, so a handler
        ''' attached to one is never invoked through the other.
        ''' </summary>
        Public Event fensavo_get_process_values_for_excel_export_3_0_NCompleted As fensavo_get_process_values_for_excel_export_3_0_NCompletedEventHandler
        
        Public Event fensavo_get_process_values_for_excel_export_3_0_RCompleted As fensavo_get_process_values_for_excel_export_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' The master data export has a plain event and a _3_0_N event, and each needs its own
        ''' subscription.
        ''' </summary>
        Public Event fensavo_get_master_data_for_excel_exportCompleted As fensavo_get_master_data_for_excel_exportCompletedEventHandler
        
        Public Event fensavo_get_master_data_for_excel_export_3_0_NCompleted As fensavo_get_master_data_for_excel_export_3_0_NCompletedEventHandler
        
        Public Event fensavo_get_work_order_within_datesCompleted As fensavo_get_work_order_within_datesCompletedEventHandler
        
        Public Event fensavo_get_current_stop_noCompleted As fensavo_get_current_stop_noCompletedEventHandler
        
        Public Event fensavo_update_planned_speed_at_wo_startCompleted As fensavo_update_planned_speed_at_wo_startCompletedEventHandler
        
        Public Event fensavo_get_function_codesCompleted As fensavo_get_function_codesCompletedEventHandler
        
        Public Event fensavo_get_function_codes_and_stop_codesCompleted As fensavo_get_function_codes_and_stop_codesCompletedEventHandler
        
        Public Event fensavo_get_statistical_dataCompleted As fensavo_get_statistical_dataCompletedEventHandler
        
        ''' <summary>
        ''' This event name begins with attention rather than fensavo, so handlers must use the name
        ''' exactly as it stands.
        ''' </summary>
        Public Event attention_get_GT_tabular_info_3_by_4Completed As attention_get_GT_tabular_info_3_by_4CompletedEventHandler
        
        Public Event fensavo_get_GT_machine_5_and_6Completed As fensavo_get_GT_machine_5_and_6CompletedEventHandler
        
        Public Event fensavo_get_GT_machine_5_and_6_infoCompleted As fensavo_get_GT_machine_5_and_6_infoCompletedEventHandler
        
        Public Event fensavo_get_GT_machine_1_to_4_infoCompleted As fensavo_get_GT_machine_1_to_4_infoCompletedEventHandler
        
        Public Event fensavo_get_GT_machine_7_8_9Completed As fensavo_get_GT_machine_7_8_9CompletedEventHandler
        
        Public Event fensavo_get_GT_machine_1_to_4Completed As fensavo_get_GT_machine_1_to_4CompletedEventHandler
        
        Public Event fensavo_get_GT_tabular_diagramsCompleted As fensavo_get_GT_tabular_diagramsCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handler does nothing, so
        ''' subscribing to any of these events is optional.
        ''' </summary>
        Public Event fensavo_get_stat_valuesCompleted As fensavo_get_stat_valuesCompletedEventHandler
        
    End Class
    
End Namespace
