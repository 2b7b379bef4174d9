' Declares twenty public completion events on a partial class that inherits the .NET SOAP client
' protocol base, so callers can subscribe to results by event. Each event is typed by its own
' handler delegate, which fixes the signature a subscriber must match. In Visual Basic only the
' declaring class can raise these events, and raising one with no handler attached does nothing.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Subscribe with AddHandler or a WithEvents field; changing this delegate type breaks every
    ''' existing handler's signature.
    ''' </summary>
    Public Event fensavo_get_multitable_saved_choicesCompleted As fensavo_get_multitable_saved_choicesCompletedEventHandler

    Public Event fensavo_get_push_over_list_machinesCompleted As fensavo_get_push_over_list_machinesCompletedEventHandler

    Public Event fensavo_save_push_over_itemsCompleted As fensavo_save_push_over_itemsCompletedEventHandler

    Public Event fensavo_get_internal_activity_schedulesCompleted As fensavo_get_internal_activity_schedulesCompletedEventHandler

    Public Event fensavo_update_running_order_quality_scheduleCompleted As fensavo_update_running_order_quality_scheduleCompletedEventHandler

    Public Event fensavo_get_languagesCompleted As fensavo_get_languagesCompletedEventHandler

    Public Event fensavo_update_company_specific_translationCompleted As fensavo_update_company_specific_translationCompletedEventHandler

    Public Event fensavo_Monitor_generate_passwordCompleted As fensavo_Monitor_generate_passwordCompletedEventHandler

    Public Event fensavo_login_webCompleted As fensavo_login_webCompletedEventHandler

    Public Event fensavo_get_all_part_infoCompleted As fensavo_get_all_part_infoCompletedEventHandler

    ''' <summary>
    ''' This event and the two export variants below are separate, so a handler attached to one is
    ''' never called for the others.
    ''' </summary>
    Public Event fensavo_export_part_info_orgCompleted As fensavo_export_part_info_orgCompletedEventHandler

    Public Event fensavo_change_password_valraro_appCompleted As fensavo_change_password_valraro_appCompletedEventHandler

    Public Event fensavo_export_part_infoCompleted As fensavo_export_part_infoCompletedEventHandler

    Public Event fensavo_export_part_info_testCompleted As fensavo_export_part_info_testCompletedEventHandler

    Public Event fensavo_get_reportlistCompleted As fensavo_get_reportlistCompletedEventHandler

    ''' <summary>
    ''' Distinct from the report list event above, so listeners must attach to each one they need.
    ''' </summary>
    Public Event fensavo_get_reportlist_2Completed As fensavo_get_reportlist_2CompletedEventHandler

    Public Event fensavo_get_customer_list_MonitorCompleted As fensavo_get_customer_list_MonitorCompletedEventHandler

    Public Event fensavo_gradate_pricesCompleted As fensavo_gradate_pricesCompletedEventHandler

    Public Event fensavo_get_signed_in_user_infoCompleted As fensavo_get_signed_in_user_infoCompletedEventHandler

    ''' <summary>
    ''' Events are kept per instance, so handlers attached to one Service1 object do not fire for
    ''' another.
    ''' </summary>
    Public Event fensavo_force_monitor_transfer_by_machineCompleted As fensavo_force_monitor_transfer_by_machineCompletedEventHandler
End Class
