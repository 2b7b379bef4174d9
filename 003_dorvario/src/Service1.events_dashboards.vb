' Declares completion events on a SOAP HTTP client proxy, one for each of a set of operations:
' shift and day intervals, production and scrap reports, order and stop-reason queries, and
' dashboards with their objects, links and settings. Each event has its own handler delegate type.
' A handler must be attached with AddHandler or WithEvents before its event is raised, because an
' event reaches only the handlers attached at that moment.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Public Event fensavo_get_shift_interval_shifts_backCompleted As fensavo_get_shift_interval_shifts_backCompletedEventHandler

    Public Event fensavo_get_day_start_and_endCompleted As fensavo_get_day_start_and_endCompletedEventHandler

    Public Event fensavo_get_mtbf_production_report_machine_16_1_1Completed As fensavo_get_mtbf_production_report_machine_16_1_1CompletedEventHandler

    Public Event fensavo_report_scrap_pivot_graphCompleted As fensavo_report_scrap_pivot_graphCompletedEventHandler

    Public Event fensavo_get_part_type_by_idCompleted As fensavo_get_part_type_by_idCompletedEventHandler

    Public Event fensavo_is_order_running_16_1_6Completed As fensavo_is_order_running_16_1_6CompletedEventHandler

    ''' <summary>
    ''' The machine-and-user-bound and machine-bound stop-reason lists have separate events, so a
    ''' handler on one is not invoked when the other is raised.
    ''' </summary>
    Public Event fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0Completed As fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0CompletedEventHandler

    Public Event fensavo_get_machine_bound_stop_reason_list_16_1_8Completed As fensavo_get_machine_bound_stop_reason_list_16_1_8CompletedEventHandler

    Public Event fensavo_update_dashboard_objectsCompleted As fensavo_update_dashboard_objectsCompletedEventHandler

    Public Event fensavo_delete_dashboard_objectsCompleted As fensavo_delete_dashboard_objectsCompletedEventHandler

    Public Event fensavo_get_available_dashboard_listCompleted As fensavo_get_available_dashboard_listCompletedEventHandler

    Public Event fensavo_update_dashboardCompleted As fensavo_update_dashboardCompletedEventHandler

    Public Event fensavo_delete_dashboardCompleted As fensavo_delete_dashboardCompletedEventHandler

    Public Event fensavo_get_internal_activity_sf0_16_1_10Completed As fensavo_get_internal_activity_sf0_16_1_10CompletedEventHandler

    ''' <summary>
    ''' Deleting a dashboard and deleting its links are reported through different events, so code
    ''' that needs both completions must handle each event.
    ''' </summary>
    Public Event fensavo_delete_dashboard_linksCompleted As fensavo_delete_dashboard_linksCompletedEventHandler

    Public Event fensavo_get_dashboard_objects_listCompleted As fensavo_get_dashboard_objects_listCompletedEventHandler

    Public Event fensavo_save_dashboard_settingsCompleted As fensavo_save_dashboard_settingsCompletedEventHandler

    Public Event fensavo_get_dashboard_object_usage_countCompleted As fensavo_get_dashboard_object_usage_countCompletedEventHandler

End Class
