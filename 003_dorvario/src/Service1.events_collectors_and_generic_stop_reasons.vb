' Declares the public events of the Service1 SOAP client, which inherits SoapHttpClientProtocol
' and so exchanges SOAP messages over HTTP. Each event has its own handler delegate type, so a
' subscriber attaches one handler per event with AddHandler or with a WithEvents field and
' Handles. Option Strict Off applies to this file only and allows late binding and implicit
' narrowing conversions here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The live and dead collector events come in numbered variants, and each variant is a separate
    ''' event, so a handler attached to one is not called when another is raised.
    ''' </summary>
    Public Event fensavo_get_status_live_collectorsCompleted As fensavo_get_status_live_collectorsCompletedEventHandler
    
    Public Event fensavo_get_status_live_collectors_2Completed As fensavo_get_status_live_collectors_2CompletedEventHandler
    
    Public Event fensavo_get_status_dead_collectorsCompleted As fensavo_get_status_dead_collectorsCompletedEventHandler
    
    Public Event fensavo_get_status_dead_collectors_2Completed As fensavo_get_status_dead_collectors_2CompletedEventHandler
    
    Public Event fensavo_get_status_dead_collectors_3Completed As fensavo_get_status_dead_collectors_3CompletedEventHandler
    
    Public Event fensavo_get_transaction_queueCompleted As fensavo_get_transaction_queueCompletedEventHandler
    
    Public Event fensavo_get_stop_reason_textCompleted As fensavo_get_stop_reason_textCompletedEventHandler
    
    Public Event fensavo_get_host_alive_statusCompleted As fensavo_get_host_alive_statusCompletedEventHandler
    
    ''' <summary>
    ''' The generic stop reason events differ only by suffix (_ds, _2_3, _2_5, _2_6), so a
    ''' subscriber must attach to every variant it wants to observe.
    ''' </summary>
    Public Event fensavo_get_generic_stop_reasonsCompleted As fensavo_get_generic_stop_reasonsCompletedEventHandler
    
    Public Event fensavo_get_generic_stop_reasons_dsCompleted As fensavo_get_generic_stop_reasons_dsCompletedEventHandler
    
    Public Event fensavo_get_generic_stop_reasons_2_3Completed As fensavo_get_generic_stop_reasons_2_3CompletedEventHandler
    
    Public Event fensavo_get_generic_stop_reasons_2_5Completed As fensavo_get_generic_stop_reasons_2_5CompletedEventHandler
    
    Public Event fensavo_get_generic_stop_reasons_2_6Completed As fensavo_get_generic_stop_reasons_2_6CompletedEventHandler
    
    ''' <summary>
    ''' Visual Basic events cannot be overloaded, so each group-based stop reason variant needs its
    ''' own event name and delegate type.
    ''' </summary>
    Public Event fensavo_get_stop_reasons_by_groupCompleted As fensavo_get_stop_reasons_by_groupCompletedEventHandler
    
    Public Event fensavo_divide_stop_get_stop_reasons_by_groupCompleted As fensavo_divide_stop_get_stop_reasons_by_groupCompletedEventHandler
    
    Public Event fensavo_get_stop_reasons_by_group_and_lineCompleted As fensavo_get_stop_reasons_by_group_and_lineCompletedEventHandler
    
    ''' <summary>
    ''' Being Public, these order events, like all events in this class, can be subscribed to by any
    ''' code holding a Service1 reference.
    ''' </summary>
    Public Event fensavo_get_planned_orders_with_priorityCompleted As fensavo_get_planned_orders_with_priorityCompletedEventHandler
    
    Public Event fensavo_get_running_orders_machineCompleted As fensavo_get_running_orders_machineCompletedEventHandler
    
End Class

End Namespace
