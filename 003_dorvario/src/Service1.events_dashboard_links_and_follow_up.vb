' Declares public events on a SOAP HTTP client proxy class, one per remote operation: machine
' running checks, order restart and update, report settings, dashboard links, objects and layers,
' ERP queue warnings, stop statistics, SQL execution and internal activity follow-up. Callers
' attach handlers of each event's own delegate type, and that delegate fixes the arguments a
' handler receives.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Event fensavo_is_machine_running_order_16_1_33Completed As fensavo_is_machine_running_order_16_1_33CompletedEventHandler

        Public Event fensavo_get_man_factor_SF175Completed As fensavo_get_man_factor_SF175CompletedEventHandler

        Public Event fensavo_restart_order_with_new_dataCompleted As fensavo_restart_order_with_new_dataCompletedEventHandler

        Public Event fensavo_update_order_with_new_dataCompleted As fensavo_update_order_with_new_dataCompletedEventHandler

        Public Event fensavo_delete_report_settings_by_record_noCompleted As fensavo_delete_report_settings_by_record_noCompletedEventHandler

        ''' <summary>
        ''' The two dashboard link events are separate members with separate subscriber lists, so a
        ''' handler attached to one is never invoked through the other.
        ''' </summary>
        Public Event fensavo_create_dashboard_links_16_1_35Completed As fensavo_create_dashboard_links_16_1_35CompletedEventHandler

        Public Event fensavo_create_dashboard_links_20_0_2Completed As fensavo_create_dashboard_links_20_0_2CompletedEventHandler

        Public Event fensavo_update_dashboard_object_layer_settingsCompleted As fensavo_update_dashboard_object_layer_settingsCompletedEventHandler

        ''' <summary>
        ''' Loading dashboard objects and reading layer settings have their own events, so callers
        ''' must subscribe to each one they use.
        ''' </summary>
        Public Event fensavo_load_selected_dashboard_objects_16_1_35Completed As fensavo_load_selected_dashboard_objects_16_1_35CompletedEventHandler

        Public Event fensavo_get_dashboard_layer_settingsCompleted As fensavo_get_dashboard_layer_settingsCompletedEventHandler

        Public Event fensavo_send_ERP_queue_warning_messageCompleted As fensavo_send_ERP_queue_warning_messageCompletedEventHandler

        Public Event fensavo_get_statistics_stop_reason_group_todayCompleted As fensavo_get_statistics_stop_reason_group_todayCompletedEventHandler

        Public Event fensavo_get_statistics_stop_groupCompleted As fensavo_get_statistics_stop_groupCompletedEventHandler

        ''' <summary>
        ''' The tagged SQL execution and the header query are distinct events, each keeping its own
        ''' handlers.
        ''' </summary>
        Public Event fensavo_execute_sql_with_tags_16_1_54Completed As fensavo_execute_sql_with_tags_16_1_54CompletedEventHandler

        Public Event fensavo_execute_sql_query_for_headersCompleted As fensavo_execute_sql_query_for_headersCompletedEventHandler

        ''' <summary>
        ''' The summary, checklist and checklist summary follow-up events are independent, so a
        ''' caller needing all three must subscribe to each.
        ''' </summary>
        Public Event fensavo_get_internal_activity_follow_up_summaryCompleted As fensavo_get_internal_activity_follow_up_summaryCompletedEventHandler

        Public Event fensavo_get_internal_activity_follow_up_checklistCompleted As fensavo_get_internal_activity_follow_up_checklistCompletedEventHandler

        Public Event fensavo_get_internal_activity_follow_up_checklist_summaryCompleted As fensavo_get_internal_activity_follow_up_checklist_summaryCompletedEventHandler

    End Class

End Namespace
