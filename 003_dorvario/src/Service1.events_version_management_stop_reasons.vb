' Declares public events on a SOAP web service client, each typed by its own handler delegate. The
' events cover process info, scrap by order, operation texts, machine stop reasons, stop notes,
' colors and version management. Subscribers attach with AddHandler, or through a WithEvents field
' plus Handles.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' In Visual Basic, raising an event with no subscribers does nothing, and a handler attached
    ''' after a raise never sees that raise.
    ''' </summary>
    Public Event fensavo_get_current_process_info_values_3_0_RCompleted As fensavo_get_current_process_info_values_3_0_RCompletedEventHandler

    Public Event fensavo_scrap_by_p_orderCompleted As fensavo_scrap_by_p_orderCompletedEventHandler

    ''' <summary>
    ''' The _3_0 event is a separate event from its unversioned form, so a handler attached to one
    ''' is not invoked for the other.
    ''' </summary>
    Public Event fensavo_scrap_by_p_order_3_0Completed As fensavo_scrap_by_p_order_3_0CompletedEventHandler

    Public Event fensavo_get_operation_texts_by_machine_idCompleted As fensavo_get_operation_texts_by_machine_idCompletedEventHandler

    Public Event fensavo_get_machine_stop_reason_listCompleted As fensavo_get_machine_stop_reason_listCompletedEventHandler

    Public Event fensavo_get_machine_stop_reason_list_selected_itemsCompleted As fensavo_get_machine_stop_reason_list_selected_itemsCompletedEventHandler

    Public Event fensavo_save_machine_stop_reasonsCompleted As fensavo_save_machine_stop_reasonsCompletedEventHandler

    Public Event fensavo_get_machine_bound_stop_reason_listCompleted As fensavo_get_machine_bound_stop_reason_listCompletedEventHandler

    Public Event fensavo_get_machine_bound_stop_reason_list_from_categoryCompleted As fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEventHandler

    ''' <summary>
    ''' Only this _3_0_N form of the ongoing stop note event is declared here.
    ''' </summary>
    Public Event fensavo_update_ongoing_stop_note_3_0_NCompleted As fensavo_update_ongoing_stop_note_3_0_NCompletedEventHandler

    Public Event fensavo_get_a_colorCompleted As fensavo_get_a_colorCompletedEventHandler

    Public Event fensavo_update_version_infoCompleted As fensavo_update_version_infoCompletedEventHandler

    Public Event fensavo_check_eTouch_updateCompleted As fensavo_check_eTouch_updateCompletedEventHandler

    Public Event fensavo_reset_version_updateCompleted As fensavo_reset_version_updateCompletedEventHandler

    Public Event fensavo_get_version_infoCompleted As fensavo_get_version_infoCompletedEventHandler

    Public Event fensavo_version_management_update_allCompleted As fensavo_version_management_update_allCompletedEventHandler

    ''' <summary>
    ''' The _16_1_16 form is distinct from plain update_all, so each needs its own handler.
    ''' </summary>
    Public Event fensavo_version_management_update_all_16_1_16Completed As fensavo_version_management_update_all_16_1_16CompletedEventHandler

    Public Event fensavo_version_management_updatesCompleted As fensavo_version_management_updatesCompletedEventHandler

    ''' <summary>
    ''' Likewise, the _16_1_16 updates event and the plain updates event keep separate handler
    ''' lists.
    ''' </summary>
    Public Event fensavo_version_management_updates_16_1_16Completed As fensavo_version_management_updates_16_1_16CompletedEventHandler

End Class
