' Declares the completion events of a SOAP HTTP client class, one public event per remote
' operation, covering machine stop reasons and their reports, message types, certificates, order
' sign-off, the latest started activity and generic print jobs. Each event is typed by its own
' handler delegate, so a handler attached with AddHandler or Handles must match that delegate's
' signature.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Public Event fensavo_get_all_stop_reason_16_1_28Completed As fensavo_get_all_stop_reason_16_1_28CompletedEventHandler

    Public Event fensavo_Pyramid_start_and_stop_single_woCompleted As fensavo_Pyramid_start_and_stop_single_woCompletedEventHandler

    Public Event fensavo_save_machine_stop_reason_16_1_28Completed As fensavo_save_machine_stop_reason_16_1_28CompletedEventHandler

    Public Event fensavo_report_stopreason_analys_16_1_29Completed As fensavo_report_stopreason_analys_16_1_29CompletedEventHandler

    Public Event fensavo_create_message_typeCompleted As fensavo_create_message_typeCompletedEventHandler

    Public Event fensavo_get_message_typesCompleted As fensavo_get_message_typesCompletedEventHandler

    Public Event fensavo_remove_message_typeCompleted As fensavo_remove_message_typeCompletedEventHandler

    Public Event fensavo_update_message_typeCompleted As fensavo_update_message_typeCompletedEventHandler

    Public Event fensavo_create_certificate_16_1_30Completed As fensavo_create_certificate_16_1_30CompletedEventHandler

    Public Event fensavo_get_certificate_data_selectionCompleted As fensavo_get_certificate_data_selectionCompletedEventHandler

    Public Event fensavo_report_TAK_data_insert_16_1_30Completed As fensavo_report_TAK_data_insert_16_1_30CompletedEventHandler

    ''' <summary>
    ''' The 16_1_30 and 16_1_31 graph events are separate members, so a handler attached to one
    ''' never receives the other's notifications.
    ''' </summary>
    Public Event fensavo_report_time_per_stopreason_graph_16_1_30Completed As fensavo_report_time_per_stopreason_graph_16_1_30CompletedEventHandler

    Public Event fensavo_report_time_per_stopreason_graph_16_1_31Completed As fensavo_report_time_per_stopreason_graph_16_1_31CompletedEventHandler

    Public Event fensavo_approved_sign_by_p_orderCompleted As fensavo_approved_sign_by_p_orderCompletedEventHandler

    Public Event fensavo_get_latest_started_activityCompleted As fensavo_get_latest_started_activityCompletedEventHandler

    ''' <summary>
    ''' Fetching new print jobs and updating a job's status have separate events, so code that does
    ''' both needs a handler on each.
    ''' </summary>
    Public Event fensavo_get_new_generic_print_jobsCompleted As fensavo_get_new_generic_print_jobsCompletedEventHandler

    Public Event fensavo_update_generic_print_job_statusCompleted As fensavo_update_generic_print_job_statusCompletedEventHandler

    Public Event fensavo_report_machine_stopCompleted As fensavo_report_machine_stopCompletedEventHandler
End Class
