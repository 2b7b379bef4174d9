' Declares the public completion events of a SOAP web service client class, which inherits its
' HTTP transport and invocation plumbing from SoapHttpClientProtocol. Each event has its own
' handler delegate type, so subscribers get a signature tied to one service operation. The class
' is Partial, so it combines with any other Partial declarations of Service1. Option Strict Off
' permits late binding and implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Only code inside Service1 can raise these events with RaiseEvent. Outside code can only
    ''' attach handlers, through AddHandler or WithEvents with Handles, and each handler's
    ''' parameters must match the named delegate.
    ''' </summary>
    Public Event fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0Completed As fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEventHandler

    ''' <summary>
    ''' The similarly named save_pallet_flag events are separate members with separate delegates, so
    ''' a handler attached to one is not called when another is raised.
    ''' </summary>
    Public Event fensavo_save_pallet_flag_16_1_87Completed As fensavo_save_pallet_flag_16_1_87CompletedEventHandler

    Public Event fensavo_save_pallet_flag_16_1_94Completed As fensavo_save_pallet_flag_16_1_94CompletedEventHandler

    Public Event fensavo_save_pallet_flag_16_1_123Completed As fensavo_save_pallet_flag_16_1_123CompletedEventHandler

    Public Event fensavo_save_pallet_flag_20_0_15Completed As fensavo_save_pallet_flag_20_0_15CompletedEventHandler

    Public Event fensavo_get_internal_activity_action_list_16_1_87Completed As fensavo_get_internal_activity_action_list_16_1_87CompletedEventHandler

    Public Event fensavo_set_SF212_statusCompleted As fensavo_set_SF212_statusCompletedEventHandler

    Public Event fensavo_create_SF210_pallet_flagCompleted As fensavo_create_SF210_pallet_flagCompletedEventHandler

    Public Event fensavo_SF214_report_qtyCompleted As fensavo_SF214_report_qtyCompletedEventHandler

    Public Event fensavo_get_production_settings_report_data_sourceCompleted As fensavo_get_production_settings_report_data_sourceCompletedEventHandler

    Public Event fensavo_create_user_defined_sql_16_1_91Completed As fensavo_create_user_defined_sql_16_1_91CompletedEventHandler

    Public Event fensavo_get_devexpress_report_layoutCompleted As fensavo_get_devexpress_report_layoutCompletedEventHandler

    Public Event fensavo_remove_devexpress_report_layoutCompleted As fensavo_remove_devexpress_report_layoutCompletedEventHandler

    Public Event fensavo_get_specific_devexpress_report_layoutCompleted As fensavo_get_specific_devexpress_report_layoutCompletedEventHandler

    Public Event fensavo_save_devexpress_report_layoutCompleted As fensavo_save_devexpress_report_layoutCompletedEventHandler

    Public Event fensavo_update_devexpress_report_layoutCompleted As fensavo_update_devexpress_report_layoutCompletedEventHandler

    Public Event fensavo_set_reset_SF214_OPC_valueCompleted As fensavo_set_reset_SF214_OPC_valueCompletedEventHandler

    ''' <summary>
    ''' Raising an event that has no handlers attached does nothing in Visual Basic, so callers may
    ''' subscribe to any subset of these events.
    ''' </summary>
    Public Event fensavo_scrap_chart_16_1_91Completed As fensavo_scrap_chart_16_1_91CompletedEventHandler

End Class
