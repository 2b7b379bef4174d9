' Declares the completion events of a SOAP client proxy, one per service operation, each typed by
' its own handler delegate, so a subscriber's method must match that operation's delegate
' signature. Visual Basic lets only the declaring class raise an event, so any RaiseEvent for
' these sits inside the partial class Service1, and callers elsewhere can only add or remove
' handlers. Option Strict Off here permits implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' These events use the default accessors, so raising one with no subscribers does nothing, and
    ''' multiple handlers run in the order they were added.
    ''' </summary>
    Public Event fensavo_get_summed_calc_valueCompleted As fensavo_get_summed_calc_valueCompletedEventHandler

    Public Event fensavo_check_cancellationCompleted As fensavo_check_cancellationCompletedEventHandler

    ''' <summary>
    ''' Separate from fensavo_check_cancellationCompleted. Code that calls the 3_0_S variant must
    ''' subscribe here, because handlers on the plain event are not invoked for it.
    ''' </summary>
    Public Event fensavo_check_cancellation_3_0_SCompleted As fensavo_check_cancellation_3_0_SCompletedEventHandler

    Public Event fensavo_get_monitor_report_historyCompleted As fensavo_get_monitor_report_historyCompletedEventHandler

    ''' <summary>
    ''' Distinct from fensavo_get_scrap_reasonsCompleted, so a handler attached to either event is
    ''' not called for the other.
    ''' </summary>
    Public Event fensavo_get_detached_scrap_reasonsCompleted As fensavo_get_detached_scrap_reasonsCompletedEventHandler

    Public Event fensavo_report_stop_list_3_0_NCompleted As fensavo_report_stop_list_3_0_NCompletedEventHandler

    Public Event get_machine_selectionCompleted As get_machine_selectionCompletedEventHandler

    Public Event get_stop_reason_list_resultCompleted As get_stop_reason_list_resultCompletedEventHandler

    Public Event fensavo_get_work_order_infoCompleted As fensavo_get_work_order_infoCompletedEventHandler

    ''' <summary>
    ''' Separate from fensavo_get_work_order_infoCompleted, so code that handles the _on_machine
    ''' call must subscribe here.
    ''' </summary>
    Public Event fensavo_get_work_order_info_on_machineCompleted As fensavo_get_work_order_info_on_machineCompletedEventHandler

    Public Event get_historical_orders_by_part_noCompleted As get_historical_orders_by_part_noCompletedEventHandler

    Public Event fensavo_attention_get_current_and_next_order_tool_tipCompleted As fensavo_attention_get_current_and_next_order_tool_tipCompletedEventHandler

    Public Event fensavo_scrap_chartCompleted As fensavo_scrap_chartCompletedEventHandler

    ''' <summary>
    ''' Likewise, this is distinct from fensavo_scrap_chartCompleted, so each chart variant needs
    ''' its own subscription.
    ''' </summary>
    Public Event fensavo_scrap_chart_3_0Completed As fensavo_scrap_chart_3_0CompletedEventHandler

    Public Event fensavo_get_scrap_reasonsCompleted As fensavo_get_scrap_reasonsCompletedEventHandler

    Public Event fensavo_create_card_history_recordCompleted As fensavo_create_card_history_recordCompletedEventHandler

    Public Event fensavo_sign_out_allCompleted As fensavo_sign_out_allCompletedEventHandler

    Public Event fensavo_check_existing_woCompleted As fensavo_check_existing_woCompletedEventHandler

    Public Event fensavo_delete_planned_orderCompleted As fensavo_delete_planned_orderCompletedEventHandler

    Public Event fensavo_get_run_time_historical_shiftsCompleted As fensavo_get_run_time_historical_shiftsCompletedEventHandler

End Class
