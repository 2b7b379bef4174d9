' Declares nineteen public events on a partial SOAP HTTP client proxy class, each typed by its own
' handler delegate, which fixes the argument shape every subscriber receives. Because the class is
' partial, any other part of it can raise these events with RaiseEvent, which does nothing when no
' handler is attached. Option Strict Off permits late binding and implicit narrowing conversions
' throughout this part.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Visual Basic backs each event declared As a delegate type with a hidden private field
        ''' named after the event plus the suffix Event, which holds the combined handler list;
        ''' handlers are added and removed through AddHandler, RemoveHandler or a WithEvents
        ''' variable.
        ''' </summary>
        Public Event fensavo_get_part_history_3_0_DCompleted As fensavo_get_part_history_3_0_DCompletedEventHandler
        
        Public Event fensavo_get_work_order_history_statisticsCompleted As fensavo_get_work_order_history_statisticsCompletedEventHandler
        
        ''' <summary>
        ''' Events whose names differ only by a suffix, such as 3_0_B here, are separate events, so
        ''' a handler attached to one is never called when another is raised.
        ''' </summary>
        Public Event fensavo_get_work_order_details_3_0_BCompleted As fensavo_get_work_order_details_3_0_BCompletedEventHandler
        
        Public Event fensavo_get_planned_work_order_details_work_order_noCompleted As fensavo_get_planned_work_order_details_work_order_noCompletedEventHandler
        
        Public Event fensavo_get_work_order_details_machineCompleted As fensavo_get_work_order_details_machineCompletedEventHandler
        
        Public Event fensavo_get_traceability_work_orderCompleted As fensavo_get_traceability_work_orderCompletedEventHandler
        
        Public Event fensavo_get_traceability_work_order_2_6_BCompleted As fensavo_get_traceability_work_order_2_6_BCompletedEventHandler
        
        Public Event fensavo_get_planned_work_order_detailsCompleted As fensavo_get_planned_work_order_detailsCompletedEventHandler
        
        Public Event fensavo_get_planned_work_order_details_2_5Completed As fensavo_get_planned_work_order_details_2_5CompletedEventHandler
        
        Public Event fensavo_get_scrap_goodCompleted As fensavo_get_scrap_goodCompletedEventHandler
        
        Public Event fensavo_get_activities_data_3_0Completed As fensavo_get_activities_data_3_0CompletedEventHandler
        
        Public Event fensavo_get_machine_dataCompleted As fensavo_get_machine_dataCompletedEventHandler
        
        Public Event fensavo_get_machine_data_2_6_FCompleted As fensavo_get_machine_data_2_6_FCompletedEventHandler
        
        Public Event fensavo_get_machine_effCompleted As fensavo_get_machine_effCompletedEventHandler
        
        Public Event fensavo_get_machine_status_dataCompleted As fensavo_get_machine_status_dataCompletedEventHandler
        
        Public Event fensavo_get_machine_status_data2Completed As fensavo_get_machine_status_data2CompletedEventHandler
        
        Public Event fensavo_attention_verify_company_slideCompleted As fensavo_attention_verify_company_slideCompletedEventHandler
        
        Public Event fensavo_get_slide_show_3_0_BCompleted As fensavo_get_slide_show_3_0_BCompletedEventHandler
        
        ''' <summary>
        ''' Likewise, this event and the 3_0_B slide show event above keep separate handler lists,
        ''' so each needs its own subscription.
        ''' </summary>
        Public Event fensavo_get_slide_show_3_0_CCompleted As fensavo_get_slide_show_3_0_CCompletedEventHandler
        
    End Class
    
End Namespace
