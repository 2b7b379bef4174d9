' Declares completion events on the SOAP client class Service1, one per operation, each typed by
' its own handler delegate. This part of the class holds no fields, raises nothing itself and
' needs no particular call order.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' These declarations carry no handler logic; a handler attached with AddHandler or
        ''' WithEvents must match the signature of the delegate type named after As.
        ''' </summary>
        Public Event fensavo_get_scrap_statistics_by_card_noCompleted As fensavo_get_scrap_statistics_by_card_noCompletedEventHandler

        Public Event fensavo_get_good_qty_transactionsCompleted As fensavo_get_good_qty_transactionsCompletedEventHandler

        Public Event fensavo_get_operator_present_at_machineCompleted As fensavo_get_operator_present_at_machineCompletedEventHandler

        Public Event fensavo_get_order_done_statusCompleted As fensavo_get_order_done_statusCompletedEventHandler

        ''' <summary>
        ''' Suffixed and unsuffixed names are separate events with separate delegate types, so a
        ''' handler attached to one never receives the other's notifications.
        ''' </summary>
        Public Event fensavo_get_order_done_status_16_1_12Completed As fensavo_get_order_done_status_16_1_12CompletedEventHandler

        Public Event fensavo_get_order_cancellation_infoCompleted As fensavo_get_order_cancellation_infoCompletedEventHandler

        Public Event fensavo_create_order_cancellationCompleted As fensavo_create_order_cancellationCompletedEventHandler

        Public Event fensavo_create_order_cancellation_16_1_29Completed As fensavo_create_order_cancellation_16_1_29CompletedEventHandler

        Public Event fensavo_create_order_cancellation_with_statusCompleted As fensavo_create_order_cancellation_with_statusCompletedEventHandler

        Public Event fensavo_get_order_cancellationsCompleted As fensavo_get_order_cancellationsCompletedEventHandler

        Public Event fensavo_get_order_cancellations_3_0Completed As fensavo_get_order_cancellations_3_0CompletedEventHandler

        Public Event fensavo_get_order_cancellations_3_0_SCompleted As fensavo_get_order_cancellations_3_0_SCompletedEventHandler

        Public Event fensavo_get_order_cancellations_15_2_162Completed As fensavo_get_order_cancellations_15_2_162CompletedEventHandler

        Public Event fensavo_get_order_cancellations_22_7_0Completed As fensavo_get_order_cancellations_22_7_0CompletedEventHandler

        ''' <summary>
        ''' This name starts with a capital letter, unlike its neighbours; Visual Basic identifiers
        ''' are case-insensitive, so a lowercase variant of the same name could not also be declared
        ''' in this class.
        ''' </summary>
        Public Event Fensavo_check_reported_qty_greater_than_0_21_6_0Completed As Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEventHandler

        Public Event fensavo_get_qty_reported_MonitorCompleted As fensavo_get_qty_reported_MonitorCompletedEventHandler

        Public Event fensavo_set_cancellation_statusCompleted As fensavo_set_cancellation_statusCompletedEventHandler

        ''' <summary>
        ''' An attached handler stays referenced by the client instance until it is removed with
        ''' RemoveHandler, which keeps the subscriber alive as long as the client.
        ''' </summary>
        Public Event fensavo_set_cancellation_status_16_1_17Completed As fensavo_set_cancellation_status_16_1_17CompletedEventHandler

    End Class

End Namespace
