' Declares the public events of the SOAP client proxy Service1, one per service operation name
' with a Completed suffix, so callers can attach handlers to them. Each event has its own handler
' delegate type, so a handler written for one cannot be attached to another. Option Strict Off
' permits late binding and implicit narrowing conversions throughout this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The running-order variants _2, _3 and _16_1_10 are separate events, so a handler on one
    ''' never sees the others.
    ''' </summary>
    Public Event fensavo_get_card_summary_running_order_eTouch_2Completed As fensavo_get_card_summary_running_order_eTouch_2CompletedEventHandler

    Public Event fensavo_get_card_summary_running_order_eTouch_3Completed As fensavo_get_card_summary_running_order_eTouch_3CompletedEventHandler

    Public Event fensavo_get_card_summary_running_order_eTouch_16_1_10Completed As fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEventHandler

    ''' <summary>
    ''' Card summary events for the 3_0_A and location variants.
    ''' </summary>
    Public Event fensavo_get_card_summary_3_0_ACompleted As fensavo_get_card_summary_3_0_ACompletedEventHandler

    Public Event fensavo_get_card_summary_locationCompleted As fensavo_get_card_summary_locationCompletedEventHandler

    Public Event fensavo_get_card_cycle_run_time_2_4_ACompleted As fensavo_get_card_cycle_run_time_2_4_ACompletedEventHandler

    Public Event fensavo_get_scrap_good_summary_dsCompleted As fensavo_get_scrap_good_summary_dsCompletedEventHandler

    ''' <summary>
    ''' ERP data and its order-number variant are distinct events with distinct delegates.
    ''' </summary>
    Public Event fensavo_get_erp_dataCompleted As fensavo_get_erp_dataCompletedEventHandler

    Public Event fensavo_get_erp_data_order_noCompleted As fensavo_get_erp_data_order_noCompletedEventHandler

    Public Event fensavo_get_object_touch_parametersCompleted As fensavo_get_object_touch_parametersCompletedEventHandler

    Public Event fensavo_get_object_touch_parameters_2_3Completed As fensavo_get_object_touch_parameters_2_3CompletedEventHandler

    Public Event fensavo_get_object_touch_parameters_3_0Completed As fensavo_get_object_touch_parameters_3_0CompletedEventHandler

    ''' <summary>
    ''' Four pallet flag history events, one per suffix variant; attach to each one that is needed.
    ''' </summary>
    Public Event fensavo_get_pallet_flag_historyCompleted As fensavo_get_pallet_flag_historyCompletedEventHandler

    Public Event fensavo_get_pallet_flag_history_3_0_BCompleted As fensavo_get_pallet_flag_history_3_0_BCompletedEventHandler

    Public Event fensavo_get_pallet_flag_history_15_2_159Completed As fensavo_get_pallet_flag_history_15_2_159CompletedEventHandler

    Public Event fensavo_get_pallet_flag_history_16_1_98Completed As fensavo_get_pallet_flag_history_16_1_98CompletedEventHandler

    ''' <summary>
    ''' These two are the only events here named after save operations; all the others are named
    ''' after get operations.
    ''' </summary>
    Public Event fensavo_save_pallet_flagCompleted As fensavo_save_pallet_flagCompletedEventHandler

    Public Event fensavo_save_print_commandCompleted As fensavo_save_print_commandCompletedEventHandler
End Class
