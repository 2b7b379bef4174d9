' Declares the completion events that this SOAP HTTP client class exposes to callers, each typed
' by its own event-handler delegate, with no logic of its own. Because Service1 is partial, these
' declarations merge with the class's other parts into one type, and code in those parts can raise
' them. Option Strict Off permits late binding and implicit narrowing conversions in this file,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The named delegate type fixes each event's handler signature, so a handler attached with
        ''' AddHandler or Handles must match it exactly. In Visual Basic, RaiseEvent on an event
        ''' with no attached handlers does nothing.
        ''' </summary>
        Public Event fensavo_update_editeable_process_values_3_0_SCompleted As fensavo_update_editeable_process_values_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_multitable_valueCompleted As fensavo_get_multitable_valueCompletedEventHandler
        
        Public Event fensavo_set_multitable_valueCompleted As fensavo_set_multitable_valueCompletedEventHandler
        
        Public Event fensavo_update_overview_character_sizeCompleted As fensavo_update_overview_character_sizeCompletedEventHandler
        
        Public Event fensavo_get_employee_infoCompleted As fensavo_get_employee_infoCompletedEventHandler
        
        Public Event fensavo_update_employee_infoCompleted As fensavo_update_employee_infoCompletedEventHandler
        
        Public Event fensavo_delete_employee_infoCompleted As fensavo_delete_employee_infoCompletedEventHandler
        
        Public Event fensavo_get_reportlist_company_settingsCompleted As fensavo_get_reportlist_company_settingsCompletedEventHandler
        
        Public Event fensavo_save_company_report_listCompleted As fensavo_save_company_report_listCompletedEventHandler
        
        Public Event fensavo_get_stopreason_listCompleted As fensavo_get_stopreason_listCompletedEventHandler
        
        Public Event fensavo_get_machine_list_stopreason_at_machinesCompleted As fensavo_get_machine_list_stopreason_at_machinesCompletedEventHandler
        
        ''' <summary>
        ''' This name lacks the fensavo_ prefix the other events carry. Subscribe with it exactly as
        ''' declared.
        ''' </summary>
        Public Event get_machines_with_stop_reasonCompleted As get_machines_with_stop_reasonCompletedEventHandler
        
        Public Event fensavo_update_machines_with_stopreasonCompleted As fensavo_update_machines_with_stopreasonCompletedEventHandler
        
        ''' <summary>
        ''' These two recalculation events are separate members, so a handler subscribed to one is
        ''' not invoked when the other is raised.
        ''' </summary>
        Public Event fensavo_recalc_card_statisticsCompleted As fensavo_recalc_card_statisticsCompletedEventHandler
        
        Public Event fensavo_recalc_card_statistics_by_porderCompleted As fensavo_recalc_card_statistics_by_porderCompletedEventHandler
        
        Public Event fensavo_update_stopreason_at_machineCompleted As fensavo_update_stopreason_at_machineCompletedEventHandler
        
        Public Event fensavo_reset_create_card_statisticsCompleted As fensavo_reset_create_card_statisticsCompletedEventHandler
        
        Public Event fensavo_get_planned_cycle_time_for_started_orderCompleted As fensavo_get_planned_cycle_time_for_started_orderCompletedEventHandler
        
        ''' <summary>
        ''' A subscribed handler stays attached until RemoveHandler detaches it, and while attached
        ''' the event's delegate keeps a reference to the subscriber.
        ''' </summary>
        Public Event fensavo_set_plan_cycle_time_for_started_card_noCompleted As fensavo_set_plan_cycle_time_for_started_card_noCompletedEventHandler
        
    End Class
    
End Namespace
