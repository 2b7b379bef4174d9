' Declares the public events of the SOAP client class Service1 that callers attach handlers to,
' one event per web-method name, covering scrap and pallet suggestions, consumed quantities,
' deviations, user and function settings, and report settings. Option Strict Off permits late
' binding and implicit narrowing conversions throughout this file.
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
        ''' Each event is declared with its own delegate type, so any handler attached with
        ''' AddHandler or Handles must match that delegate's signature exactly.
        ''' </summary>
        Public Event fensavo_get_suggested_scrapCompleted As fensavo_get_suggested_scrapCompletedEventHandler

        Public Event fensavo_get_consumed_qty_by_p_orderCompleted As fensavo_get_consumed_qty_by_p_orderCompletedEventHandler

        Public Event fensavo_get_batch_info_pre_scrap_reportingCompleted As fensavo_get_batch_info_pre_scrap_reportingCompletedEventHandler

        Public Event fensavo_get_suggested_pallet_qty_MonitorCompleted As fensavo_get_suggested_pallet_qty_MonitorCompletedEventHandler

        ''' <summary>
        ''' The deviation events are separate members, so a handler attached to one of them never
        ''' receives notifications raised for another.
        ''' </summary>
        Public Event fensavo_get_deviations_list_by_machineCompleted As fensavo_get_deviations_list_by_machineCompletedEventHandler

        Public Event fensavo_save_deviationCompleted As fensavo_save_deviationCompletedEventHandler

        Public Event fensavo_save_deviation_qtyCompleted As fensavo_save_deviation_qtyCompletedEventHandler

        ''' <summary>
        ''' Events whose names differ only by suffix are still distinct events and need separate
        ''' subscriptions.
        ''' </summary>
        Public Event fensavo_save_deviation_qty_3_0_SCompleted As fensavo_save_deviation_qty_3_0_SCompletedEventHandler

        ''' <summary>
        ''' Settings lookups follow, grouped by user and by system function.
        ''' </summary>
        Public Event fensavo_get_users_with_specific_settingsCompleted As fensavo_get_users_with_specific_settingsCompletedEventHandler

        Public Event fensavo_get_function_settingsCompleted As fensavo_get_function_settingsCompletedEventHandler

        Public Event fensavo_get_function_settings_by_system_function_and_usernameCompleted As fensavo_get_function_settings_by_system_function_and_usernameCompletedEventHandler

        ''' <summary>
        ''' Report settings and report setup events make up the rest of the class.
        ''' </summary>
        Public Event fensavo_get_report_settingsCompleted As fensavo_get_report_settingsCompletedEventHandler

        Public Event fensavo_get_scheduled_reportsCompleted As fensavo_get_scheduled_reportsCompletedEventHandler

        Public Event fensavo_get_report_settings_dataCompleted As fensavo_get_report_settings_dataCompletedEventHandler

        Public Event fensavo_get_report_settings_data_by_record_noCompleted As fensavo_get_report_settings_data_by_record_noCompletedEventHandler

        Public Event fensavo_report_follow_up_setup_per_week_2_6_ICompleted As fensavo_report_follow_up_setup_per_week_2_6_ICompletedEventHandler

        Public Event fensavo_report_setup_average_timeCompleted As fensavo_report_setup_average_timeCompletedEventHandler

        Public Event fensavo_report_setup_average_time_2_6_ECompleted As fensavo_report_setup_average_time_2_6_ECompletedEventHandler
    End Class

End Namespace
