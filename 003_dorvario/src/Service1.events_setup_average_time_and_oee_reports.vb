' Declares the completion events of a SOAP-over-HTTP client proxy, one for each report operation
' listed here. Each event has its own handler delegate type. Because Option Strict is off,
' implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A Public Event has no handlers until code attaches one with AddHandler or a WithEvents
        ''' Handles clause. RaiseEvent with no handler attached does nothing, so a completion is
        ''' seen only if a handler was attached first.
        ''' </summary>
        Public Event fensavo_report_setup_average_time_2_6_ICompleted As fensavo_report_setup_average_time_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_setup_average_time_3_0_KCompleted As fensavo_report_setup_average_time_3_0_KCompletedEventHandler
        
        Public Event fensavo_report_setup_average_time_3_0_MCompleted As fensavo_report_setup_average_time_3_0_MCompletedEventHandler
        
        Public Event fensavo_report_setup_average_time_3_0_NCompleted As fensavo_report_setup_average_time_3_0_NCompletedEventHandler
        
        Public Event fensavo_report_setup_average_time_3_0_N_2Completed As fensavo_report_setup_average_time_3_0_N_2CompletedEventHandler
        
        Public Event fensavo_report_setup_average_time_3_0_RCompleted As fensavo_report_setup_average_time_3_0_RCompletedEventHandler
        
        ''' <summary>
        ''' Each event has a distinct delegate type, so a handler must fit that delegate's
        ''' signature. The events share no state, and subscribing to one has no effect on any other.
        ''' </summary>
        Public Event fensavo_report_oee_1_stop_timeCompleted As fensavo_report_oee_1_stop_timeCompletedEventHandler
        
        Public Event fensavo_report_oee_1_stop_time_2_6_ICompleted As fensavo_report_oee_1_stop_time_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_oee_1_stop_time_15_2_15Completed As fensavo_report_oee_1_stop_time_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_oee_2_stop_time_15_2_150Completed As fensavo_report_oee_2_stop_time_15_2_150CompletedEventHandler
        
        Public Event fensavo_report_oee_2_stop_time_16_1_116Completed As fensavo_report_oee_2_stop_time_16_1_116CompletedEventHandler
        
        Public Event fensavo_report_oee_2_stop_time_16_1_118Completed As fensavo_report_oee_2_stop_time_16_1_118CompletedEventHandler
        
        ''' <summary>
        ''' The run-time event names use differing prefixes, such as oee_1_run_time, oee_run_time
        ''' and oee_2_run_time. No single event covers a group, so a subscriber must name each event
        ''' exactly.
        ''' </summary>
        Public Event fensavo_report_oee_1_run_timeCompleted As fensavo_report_oee_1_run_timeCompletedEventHandler
        
        Public Event fensavo_report_oee_1_run_time_2_6_ICompleted As fensavo_report_oee_1_run_time_2_6_ICompletedEventHandler
        
        Public Event fensavo_report_oee_run_time_3_0_BCompleted As fensavo_report_oee_run_time_3_0_BCompletedEventHandler
        
        Public Event fensavo_report_oee_run_time_15_2_15Completed As fensavo_report_oee_run_time_15_2_15CompletedEventHandler
        
        Public Event fensavo_report_oee_2_run_time_15_2_150Completed As fensavo_report_oee_2_run_time_15_2_150CompletedEventHandler
        
    End Class
    
End Namespace
