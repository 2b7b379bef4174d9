' Declares public Completed events on a class that inherits the SOAP-over-HTTP client protocol.
' The events cover numbered start and stop work-order operations and a few related operations.
' Each event has its own delegate type, so handlers must match that delegate's signature.
' Declaring an event does not raise it, so a handler runs only when the class raises that specific
' event.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Each numbered suffix is a separate event, so a handler attached for one suffix is not called
    ''' for another.
    ''' </summary>
    Public Event fensavo_start_work_order_16_1_65Completed As fensavo_start_work_order_16_1_65CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_74Completed As fensavo_start_work_order_16_1_74CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_80Completed As fensavo_start_work_order_16_1_80CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_81Completed As fensavo_start_work_order_16_1_81CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_117Completed As fensavo_start_work_order_16_1_117CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_121Completed As fensavo_start_work_order_16_1_121CompletedEventHandler

    Public Event fensavo_start_work_order_16_1_123Completed As fensavo_start_work_order_16_1_123CompletedEventHandler

    Public Event fensavo_start_work_order_20_0_4Completed As fensavo_start_work_order_20_0_4CompletedEventHandler

    Public Event fensavo_start_work_order_21_4_0Completed As fensavo_start_work_order_21_4_0CompletedEventHandler

    ''' <summary>
    ''' This event has no numbered suffix, so there is a single event for this operation.
    ''' </summary>
    Public Event add_monitor_specific_data_to_started_orderCompleted As add_monitor_specific_data_to_started_orderCompletedEventHandler

    ''' <summary>
    ''' The stop suffixes differ from the start ones: 55 and 70 exist only for stop, and 74, 80 and
    ''' 117 only for start.
    ''' </summary>
    Public Event fensavo_stop_work_order_16_1_55Completed As fensavo_stop_work_order_16_1_55CompletedEventHandler

    Public Event fensavo_stop_work_order_16_1_65Completed As fensavo_stop_work_order_16_1_65CompletedEventHandler

    Public Event fensavo_stop_work_order_16_1_70Completed As fensavo_stop_work_order_16_1_70CompletedEventHandler

    Public Event fensavo_stop_work_order_16_1_81Completed As fensavo_stop_work_order_16_1_81CompletedEventHandler

    Public Event fensavo_stop_work_order_16_1_121Completed As fensavo_stop_work_order_16_1_121CompletedEventHandler

    Public Event fensavo_stop_work_order_16_1_123Completed As fensavo_stop_work_order_16_1_123CompletedEventHandler

    Public Event fensavo_create_missing_toolCompleted As fensavo_create_missing_toolCompletedEventHandler

    Public Event fensavo_revert_cancellationCompleted As fensavo_revert_cancellationCompletedEventHandler

    ''' <summary>
    ''' Handlers stay attached until RemoveHandler is called, so a long-lived instance keeps its
    ''' subscribers reachable.
    ''' </summary>
    Public Event fensavo_get_internal_activity_events_active_16_1_57Completed As fensavo_get_internal_activity_events_active_16_1_57CompletedEventHandler
End Class
