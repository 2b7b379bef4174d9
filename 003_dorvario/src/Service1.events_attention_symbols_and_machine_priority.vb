' Part of the Service1 SOAP client proxy: it declares the completion events for its web calls on
' slide shows, attention dates, symbols and graphics, company scrap, machine lists, employees at
' machines, machine priority and KPI lists. Each event has its own handler delegate type, so
' callers subscribe per call rather than to one shared event. Option Strict Off allows late
' binding and implicit narrowing conversions in this file only.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Suffixes such as _3_0_R mark separate call variants, and each variant has its own event.
        ''' </summary>
        Public Event fensavo_get_slide_show_3_0_RCompleted As fensavo_get_slide_show_3_0_RCompletedEventHandler
        
        Public Event fensavo_get_attention_valid_start_dateCompleted As fensavo_get_attention_valid_start_dateCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached to the plain start-date event is not called when this variant's event
        ''' is raised, and the reverse also holds.
        ''' </summary>
        Public Event fensavo_get_attention_valid_start_date_3_0_SCompleted As fensavo_get_attention_valid_start_date_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_company_scrapCompleted As fensavo_get_company_scrapCompletedEventHandler
        
        ''' <summary>
        ''' The scrap, scrap23 and scrap25 events are independent, so subscribe to the one that
        ''' matches the call being made.
        ''' </summary>
        Public Event fensavo_get_company_scrap23Completed As fensavo_get_company_scrap23CompletedEventHandler
        
        Public Event fensavo_get_company_scrap25Completed As fensavo_get_company_scrap25CompletedEventHandler
        
        Public Event fensavo_get_machine_listCompleted As fensavo_get_machine_listCompletedEventHandler
        
        ''' <summary>
        ''' Each machine-list variant raises only its own event.
        ''' </summary>
        Public Event fensavo_get_machine_list_3_0_1Completed As fensavo_get_machine_list_3_0_1CompletedEventHandler
        
        Public Event fensavo_get_machine_list_15_2_0Completed As fensavo_get_machine_list_15_2_0CompletedEventHandler
        
        Public Event fensavo_get_specified_machineCompleted As fensavo_get_specified_machineCompletedEventHandler
        
        Public Event fensavo_get_attention_symbol_typesCompleted As fensavo_get_attention_symbol_typesCompletedEventHandler
        
        Public Event fensavo_get_attention_symbolsCompleted As fensavo_get_attention_symbolsCompletedEventHandler
        
        Public Event fensavo_get_attention_graphics_viewCompleted As fensavo_get_attention_graphics_viewCompletedEventHandler
        
        Public Event fensavo_get_employee_man_at_machineCompleted As fensavo_get_employee_man_at_machineCompletedEventHandler
        
        Public Event fensavo_get_machine_priorityCompleted As fensavo_get_machine_priorityCompletedEventHandler
        
        ''' <summary>
        ''' The priority log comes in two variants, each with a separate event from the plain
        ''' priority event above.
        ''' </summary>
        Public Event fensavo_get_machine_priority_log_3_0_SCompleted As fensavo_get_machine_priority_log_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_machine_priority_logCompleted As fensavo_get_machine_priority_logCompletedEventHandler
        
        Public Event fensavo_get_KPI_listCompleted As fensavo_get_KPI_listCompletedEventHandler
        
        ''' <summary>
        ''' The plain and _2_6_C KPI list events are separate, so subscribe to each one in use.
        ''' </summary>
        Public Event fensavo_get_KPI_list_2_6_CCompleted As fensavo_get_KPI_list_2_6_CCompletedEventHandler
        
    End Class
    
End Namespace
