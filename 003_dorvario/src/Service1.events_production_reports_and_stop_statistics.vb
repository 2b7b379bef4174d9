' Declares the completion events of the SOAP client proxy, each typed by its own handler delegate,
' so a subscriber's method signature must match that delegate exactly.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handler does nothing, so code
        ''' that starts a matching asynchronous operation without subscribing here gets no
        ''' notification through this event.
        ''' </summary>
        Public Event fensavo_get_n_top_deviationsCompleted As fensavo_get_n_top_deviationsCompletedEventHandler
        
        Public Event fensavo_get_efficiency_production_report_machineCompleted As fensavo_get_efficiency_production_report_machineCompletedEventHandler
        
        Public Event fensavo_get_mtbf_production_report_machineCompleted As fensavo_get_mtbf_production_report_machineCompletedEventHandler
        
        Public Event fensavo_get_parts_production_report_machineCompleted As fensavo_get_parts_production_report_machineCompletedEventHandler
        
        Public Event fensavo_get_p_order_and_start_timeCompleted As fensavo_get_p_order_and_start_timeCompletedEventHandler
        
        Public Event fensavo_get_single_four_pack_recordCompleted As fensavo_get_single_four_pack_recordCompletedEventHandler
        
        Public Event fensavo_report_followup_internal_activitiesCompleted As fensavo_report_followup_internal_activitiesCompletedEventHandler
        
        ''' <summary>
        ''' This event and the one above are separate members with separate delegate types; a
        ''' handler attached to one never receives completions of the other.
        ''' </summary>
        Public Event fensavo_report_followup_internal_activities_15_2_149Completed As fensavo_report_followup_internal_activities_15_2_149CompletedEventHandler
        
        Public Event fensavo_get_odbc_data_sourceCompleted As fensavo_get_odbc_data_sourceCompletedEventHandler
        
        Public Event fensavo_recompile_monitor_viewsCompleted As fensavo_recompile_monitor_viewsCompletedEventHandler
        
        Public Event fensavo_get_sf98_dataCompleted As fensavo_get_sf98_dataCompletedEventHandler
        
        Public Event fensavo_update_OPC_dataCompleted As fensavo_update_OPC_dataCompletedEventHandler
        
        Public Event fensavo_check_planned_orderCompleted As fensavo_check_planned_orderCompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_15_2Completed As fensavo_get_statistics_stop_reason_15_2CompletedEventHandler
        
        ''' <summary>
        ''' The stop-reason statistics events with different suffixes are likewise independent of
        ''' one another and of the one above, so each needs its own handler.
        ''' </summary>
        Public Event fensavo_get_statistics_stop_reason_start_and_stop_date_15_0Completed As fensavo_get_statistics_stop_reason_start_and_stop_date_15_0CompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27Completed As fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27CompletedEventHandler
        
        ''' <summary>
        ''' Handlers are added and removed with AddHandler and RemoveHandler, or through a
        ''' WithEvents field and a Handles clause.
        ''' </summary>
        Public Event fensavo_report_run_time_15_2Completed As fensavo_report_run_time_15_2CompletedEventHandler
        
        Public Event fensavo_get_statistics_stop_reason_today_15_2Completed As fensavo_get_statistics_stop_reason_today_15_2CompletedEventHandler
        
    End Class
    
End Namespace
