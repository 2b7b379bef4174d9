' Declares completion events on a partial SOAP web-service client class whose base class handles
' the SOAP-over-HTTP work. Each event has its own handler delegate type, so a subscriber chooses
' exactly which operations it listens to. Option Strict Off lets this file use late binding and
' implicit narrowing conversions, and Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' A handler on one event hears nothing from any other event here, so each one must be
    ''' subscribed to separately, for example with AddHandler or a WithEvents field.
    ''' </summary>
    Public Event update_started_wo_from_jeeves_planned_orderCompleted As update_started_wo_from_jeeves_planned_orderCompletedEventHandler

    Public Event fensavo_get_SF90_and_Monitor_card_infoCompleted As fensavo_get_SF90_and_Monitor_card_infoCompletedEventHandler

    Public Event fensavo_update_SF90_card_noCompleted As fensavo_update_SF90_card_noCompletedEventHandler

    Public Event fensavo_get_sf90_row_from_mouldingCompleted As fensavo_get_sf90_row_from_mouldingCompletedEventHandler

    Public Event fensavo_SF90_order_print_outCompleted As fensavo_SF90_order_print_outCompletedEventHandler

    ''' <summary>
    ''' The numbered print-out events are separate from fensavo_SF90_order_print_outCompleted and
    ''' from each other, so a handler must be added to every variant it needs to hear.
    ''' </summary>
    Public Event fensavo_SF90_order_print_out_21_2_0Completed As fensavo_SF90_order_print_out_21_2_0CompletedEventHandler

    Public Event fensavo_SF90_order_print_out_21_7_0Completed As fensavo_SF90_order_print_out_21_7_0CompletedEventHandler

    Public Event fensavo_SF90_order_print_out_23_4_0Completed As fensavo_SF90_order_print_out_23_4_0CompletedEventHandler

    Public Event fensavo_task_testCompleted As fensavo_task_testCompletedEventHandler

    Public Event fensavo_invert_pallet_flag_statusCompleted As fensavo_invert_pallet_flag_statusCompletedEventHandler

    Public Event fensavo_get_stop_without_stopreason_dzcCompleted As fensavo_get_stop_without_stopreason_dzcCompletedEventHandler

    Public Event fensavo_complementary_create_card_history_recordCompleted As fensavo_complementary_create_card_history_recordCompletedEventHandler

    Public Event fensavo_check_sf297Completed As fensavo_check_sf297CompletedEventHandler

    ''' <summary>
    ''' Start and stop have separate events (after_stop_woCompleted is further down) with separate
    ''' handler types, so code that reacts to both must subscribe to each.
    ''' </summary>
    Public Event fensavo_after_start_work_orderCompleted As fensavo_after_start_work_orderCompletedEventHandler

    Public Event check_SF266_skip_prepare_statusCompleted As check_SF266_skip_prepare_statusCompletedEventHandler

    Public Event perform_op_card_printoutCompleted As perform_op_card_printoutCompletedEventHandler

    Public Event after_stop_woCompleted As after_stop_woCompletedEventHandler

    ''' <summary>
    ''' The numbered suffix is part of both the event name and its handler type name, so subscribers
    ''' must use the exact numbered name.
    ''' </summary>
    Public Event fensavo_get_SF115_or_SF116_recalc_unit_20_1_4Completed As fensavo_get_SF115_or_SF116_recalc_unit_20_1_4CompletedEventHandler

    Public Event fensavo_create_event_21_5_0Completed As fensavo_create_event_21_5_0CompletedEventHandler

End Class
