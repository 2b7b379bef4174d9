' Declares the events that callers of this SOAP client subscribe to for its report-run,
' report-settings, user-settings, block-machine-state, warehouse and deviation-statistics
' operations. Each event has its own delegate type, so a handler is attached per event and is not
' shared with the similarly named versioned events. Because the class is partial, these
' declarations join the rest of Service1. Option Strict Off allows late binding and implicit
' narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Visual Basic lets only Service1 itself raise this or any event here, and a RaiseEvent
        ''' with no handler attached does nothing, so a handler added after a raise never sees it.
        ''' </summary>
        Public Event synch_object_status_mobileCompleted As synch_object_status_mobileCompletedEventHandler
        
        Public Event fensavo_update_run_succeededCompleted As fensavo_update_run_succeededCompletedEventHandler
        
        ''' <summary>
        ''' The _3_0_R and _20_0_23 events are distinct members with distinct delegate types, and a
        ''' handler for one is never invoked for the other.
        ''' </summary>
        Public Event fensavo_update_most_recently_generated_3_0_RCompleted As fensavo_update_most_recently_generated_3_0_RCompletedEventHandler
        
        Public Event fensavo_update_most_recently_generated_20_0_23Completed As fensavo_update_most_recently_generated_20_0_23CompletedEventHandler
        
        Public Event fensavo_update_next_report_runCompleted As fensavo_update_next_report_runCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from fensavo_update_next_report_runCompleted, and handlers are
        ''' not shared between them.
        ''' </summary>
        Public Event fensavo_update_next_report_run_20_0_23Completed As fensavo_update_next_report_run_20_0_23CompletedEventHandler
        
        ''' <summary>
        ''' Saving, deleting and updating report settings each raise a separate event, so code
        ''' waiting on one of them hears nothing from the others.
        ''' </summary>
        Public Event fensavo_save_report_settings_dataCompleted As fensavo_save_report_settings_dataCompletedEventHandler
        
        Public Event fensavo_delete_report_settingsCompleted As fensavo_delete_report_settingsCompletedEventHandler
        
        Public Event fensavo_update_report_settings_dataCompleted As fensavo_update_report_settings_dataCompletedEventHandler
        
        Public Event fensavo_get_user_settingsCompleted As fensavo_get_user_settingsCompletedEventHandler
        
        Public Event fensavo_save_user_menu_settingsCompleted As fensavo_save_user_menu_settingsCompletedEventHandler
        
        Public Event fensavo_save_user_settingsCompleted As fensavo_save_user_settingsCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from fensavo_save_user_settingsCompleted, so each needs its own
        ''' handler.
        ''' </summary>
        Public Event fensavo_save_user_settings_16_1_98Completed As fensavo_save_user_settings_16_1_98CompletedEventHandler
        
        ''' <summary>
        ''' Setting and getting block machine state are separate events, and subscribing to one does
        ''' not observe the other.
        ''' </summary>
        Public Event fensavo_set_block_machine_stateCompleted As fensavo_set_block_machine_stateCompletedEventHandler
        
        Public Event fensavo_get_block_machine_stateCompleted As fensavo_get_block_machine_stateCompletedEventHandler
        
        ''' <summary>
        ''' Handlers can be attached with AddHandler, or by declaring a Service1 variable WithEvents
        ''' and using Handles.
        ''' </summary>
        Public Event fensavo_lagerlogg_time_criteria_from_MonitorCompleted As fensavo_lagerlogg_time_criteria_from_MonitorCompletedEventHandler
        
        Public Event fensavo_get_warehouse_location_from_MonitorCompleted As fensavo_get_warehouse_location_from_MonitorCompletedEventHandler
        
        Public Event fensavo_get_deviation_statisticsCompleted As fensavo_get_deviation_statisticsCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from fensavo_get_deviation_statisticsCompleted, so a handler
        ''' attached there is not called here.
        ''' </summary>
        Public Event fensavo_get_deviation_statistics_3_0_SCompleted As fensavo_get_deviation_statistics_3_0_SCompletedEventHandler
        
    End Class
    
End Namespace
