' Declares the completion events of a SOAP web-service client proxy built on
' SoapHttpClientProtocol, one public event per service operation, each typed by its own handler
' delegate. Callers subscribe with AddHandler or WithEvents, and only code inside Service1 can
' raise these events, since Visual Basic allows RaiseEvent only in the declaring class. Option
' Strict Off here permits late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Raising an event with no attached handler does nothing, so a subscriber must be added before
    ''' the event is raised or that notification is missed.
    ''' </summary>
    Public Event fensavo_get_checklistCompleted As fensavo_get_checklistCompletedEventHandler

    Public Event fensavo_get_internal_activity_action_list_checklistCompleted As fensavo_get_internal_activity_action_list_checklistCompletedEventHandler

    Public Event fensavo_get_internal_activity_action_list_checklist_3_0_RCompleted As fensavo_get_internal_activity_action_list_checklist_3_0_RCompletedEventHandler

    Public Event fensavo_get_checklist_linesCompleted As fensavo_get_checklist_linesCompletedEventHandler

    Public Event fensavo_get_checklist_lines_checklist_idCompleted As fensavo_get_checklist_lines_checklist_idCompletedEventHandler

    Public Event fensavo_get_checklist_queriesCompleted As fensavo_get_checklist_queriesCompletedEventHandler

    Public Event fensavo_get_document_groupsCompleted As fensavo_get_document_groupsCompletedEventHandler

    Public Event fensavo_get_deviationsCompleted As fensavo_get_deviationsCompletedEventHandler

    Public Event fensavo_get_number_of_stopsCompleted As fensavo_get_number_of_stopsCompletedEventHandler

    ''' <summary>
    ''' Suffixed events are separate from their unsuffixed counterparts, so a handler on
    ''' fensavo_get_number_of_stopsCompleted receives nothing raised through
    ''' fensavo_get_number_of_stops_2_3_LCompleted.
    ''' </summary>
    Public Event fensavo_get_number_of_stops_2_3_LCompleted As fensavo_get_number_of_stops_2_3_LCompletedEventHandler

    Public Event fensavo_get_EECompleted As fensavo_get_EECompletedEventHandler

    Public Event fensavo_get_EE_2_3_LCompleted As fensavo_get_EE_2_3_LCompletedEventHandler

    Public Event fensavo_get_target_overviewCompleted As fensavo_get_target_overviewCompletedEventHandler

    Public Event fensavo_get_target_detailCompleted As fensavo_get_target_detailCompletedEventHandler

    Public Event fensavo_get_machine_list_depCompleted As fensavo_get_machine_list_depCompletedEventHandler

    Public Event fensavo_get_machinesCompleted As fensavo_get_machinesCompletedEventHandler

    Public Event fensavo_get_sorted_machinesCompleted As fensavo_get_sorted_machinesCompletedEventHandler

    Public Event fensavo_get_machine_list_dep_2_6_ECompleted As fensavo_get_machine_list_dep_2_6_ECompletedEventHandler

    ''' <summary>
    ''' The same holds for the two suffixed machine-list events, so each needs its own subscription.
    ''' </summary>
    Public Event fensavo_get_machine_list_dep_2_6_ICompleted As fensavo_get_machine_list_dep_2_6_ICompletedEventHandler

End Class
