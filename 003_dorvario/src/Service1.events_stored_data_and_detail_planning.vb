' Declares public completion events on a SOAP HTTP client class, each typed by its own delegate,
' for callers to subscribe to with AddHandler or Handles. Option Strict Off permits implicit
' narrowing conversions and late binding in this class, while Option Explicit On still requires
' every variable to be declared.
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
        ''' Each event takes its signature from the delegate whose name is the event name plus
        ''' EventHandler, so a subscribed handler must match that delegate's parameters.
        ''' </summary>
        Public Event fensavo_check_signed_in_MonitorCompleted As fensavo_check_signed_in_MonitorCompletedEventHandler
        
        Public Event fensavo_new_revision_warningCompleted As fensavo_new_revision_warningCompletedEventHandler
        
        Public Event fensavo_print_green_cardCompleted As fensavo_print_green_cardCompletedEventHandler
        
        Public Event fensavo_print_sf161_documentsCompleted As fensavo_print_sf161_documentsCompletedEventHandler
        
        Public Event fensavo_get_login_info_for_domain_userCompleted As fensavo_get_login_info_for_domain_userCompletedEventHandler
        
        ''' <summary>
        ''' This event and the _single variant below use separate delegates, so a handler attached
        ''' to one never receives the other's notifications.
        ''' </summary>
        Public Event fensavo_get_list_of_stored_data_by_typeCompleted As fensavo_get_list_of_stored_data_by_typeCompletedEventHandler
        
        Public Event fensavo_get_list_of_stored_data_by_type_singleCompleted As fensavo_get_list_of_stored_data_by_type_singleCompletedEventHandler
        
        Public Event fensavo_undo_last_cancellationCompleted As fensavo_undo_last_cancellationCompletedEventHandler
        
        Public Event fensavo_get_part_no_by_wo_and_opCompleted As fensavo_get_part_no_by_wo_and_opCompletedEventHandler
        
        ''' <summary>
        ''' If no handlers are attached to an event such as this, RaiseEvent on it does nothing.
        ''' </summary>
        Public Event fensavo_get_detail_planningCompleted As fensavo_get_detail_planningCompletedEventHandler
        
        Public Event fensavo_update_machine_noteCompleted As fensavo_update_machine_noteCompletedEventHandler
        
        Public Event fensavo_get_card_no_in_detail_planningCompleted As fensavo_get_card_no_in_detail_planningCompletedEventHandler
        
        Public Event fensavo_create_detail_planningCompleted As fensavo_create_detail_planningCompletedEventHandler
        
        Public Event fensavo_delete_from_detail_planningCompleted As fensavo_delete_from_detail_planningCompletedEventHandler
        
        Public Event fensavo_create_detail_planning_bundleCompleted As fensavo_create_detail_planning_bundleCompletedEventHandler
        
        Public Event fensavo_split_detail_planning_bundleCompleted As fensavo_split_detail_planning_bundleCompletedEventHandler
        
        Public Event fensavo_split_detail_planning_orderCompleted As fensavo_split_detail_planning_orderCompletedEventHandler
        
        ''' <summary>
        ''' The SF192 and SF349 verification events are independent, so a caller waiting on both
        ''' must subscribe to each.
        ''' </summary>
        Public Event fensavo_verify_SF192_qty_reportingCompleted As fensavo_verify_SF192_qty_reportingCompletedEventHandler
        
        Public Event fensavo_verify_SF349_qty_reportingCompleted As fensavo_verify_SF349_qty_reportingCompletedEventHandler
        
    End Class
    
End Namespace
