' Declares public completion events on the Service1 SOAP client class, each typed by its own
' matching handler delegate, covering stop-group statistics, larm codes, recipes, machine status,
' internal activities and reports. The declarations hold no logic: a subscribed handler runs only
' when the event of that exact name is raised with RaiseEvent, and callers attach handlers with
' AddHandler or WithEvents.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Each event name is the operation name plus Completed, numeric suffixes such as 16_1_105
    ''' included, so a handler must be attached to the exact suffixed name.
    ''' </summary>
    Public Event fensavo_get_mtbf_production_report_all_machines_16_1_105Completed As fensavo_get_mtbf_production_report_all_machines_16_1_105CompletedEventHandler

    Public Event fensavo_get_nice_label_dataCompleted As fensavo_get_nice_label_dataCompletedEventHandler

    Public Event fensavo_get_machine_SFCompleted As fensavo_get_machine_SFCompletedEventHandler

    Public Event fensavo_move_internal_activityCompleted As fensavo_move_internal_activityCompletedEventHandler

    ''' <summary>
    ''' Stop-group statistics come in several separate events (date range, order, shift, historical
    ''' shift), so a handler on one never fires for another.
    ''' </summary>
    Public Event fensavo_get_statistics_stop_group_start_and_stop_dateCompleted As fensavo_get_statistics_stop_group_start_and_stop_dateCompletedEventHandler

    Public Event fensavo_get_stat_order_stop_reason_groupCompleted As fensavo_get_stat_order_stop_reason_groupCompletedEventHandler

    Public Event fensavo_get_statistics_stop_reason_group_shiftCompleted As fensavo_get_statistics_stop_reason_group_shiftCompletedEventHandler

    Public Event fensavo_get_statistics_stop_reason_group_historical_shiftCompleted As fensavo_get_statistics_stop_reason_group_historical_shiftCompletedEventHandler

    Public Event fensavo_report_scrap_pivot_graph_16_1_35Completed As fensavo_report_scrap_pivot_graph_16_1_35CompletedEventHandler

    Public Event fensavo_get_internal_activity_action_list_16_1_35Completed As fensavo_get_internal_activity_action_list_16_1_35CompletedEventHandler

    Public Event fensavo_get_current_machine_statusCompleted As fensavo_get_current_machine_statusCompletedEventHandler

    Public Event fensavo_update_recipesCompleted As fensavo_update_recipesCompletedEventHandler

    Public Event fensavo_get_client_stop_chartCompleted As fensavo_get_client_stop_chartCompletedEventHandler

    Public Event fensavo_get_machine_process_parameters_for_company_16_1_36Completed As fensavo_get_machine_process_parameters_for_company_16_1_36CompletedEventHandler

    Public Event fensavo_get_statistics_department_for_intervalCompleted As fensavo_get_statistics_department_for_intervalCompletedEventHandler

    Public Event fensavo_get_recipeCompleted As fensavo_get_recipeCompletedEventHandler

    ''' <summary>
    ''' Creating and updating a larm code raise separate events, so code that reacts to both must
    ''' subscribe to each.
    ''' </summary>
    Public Event fensavo_create_larm_code_16_1_36Completed As fensavo_create_larm_code_16_1_36CompletedEventHandler

    Public Event fensavo_update_larm_code_16_1_36Completed As fensavo_update_larm_code_16_1_36CompletedEventHandler

End Class
