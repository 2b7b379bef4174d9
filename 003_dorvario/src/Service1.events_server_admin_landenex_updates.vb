' Declares the completion events of a SOAP web-service client, one event per remote operation,
' each typed by its own handler delegate. Because Service1 inherits SoapHttpClientProtocol, these
' events belong to the same proxy object whose Url, Timeout and credentials every call uses.
' Callers attach handlers to these events to receive results.
Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The server admin update events form one group. Attaching a handler to one event does not
        ''' attach it to the others, so code that updates several tables must subscribe to each
        ''' event it waits on.
        ''' </summary>
        Public Event fensavo_server_admin_update_sys_text_translation_LandenexCompleted As fensavo_server_admin_update_sys_text_translation_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_sys_week_LandenexCompleted As fensavo_server_admin_update_sys_week_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_client_page_name_LandenexCompleted As fensavo_server_admin_update_client_page_name_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_special_function_LandenexCompleted As fensavo_server_admin_update_special_function_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_sys_status_LandenexCompleted As fensavo_server_admin_update_sys_status_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_sys_language_LandenexCompleted As fensavo_server_admin_update_sys_language_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_attention_slides_type_LandenexCompleted As fensavo_server_admin_update_attention_slides_type_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_update_attention_symbol_type_LandenexCompleted As fensavo_server_admin_update_attention_symbol_type_LandenexCompletedEventHandler

        Public Event fensavo_server_admin_send_dataset_testCompleted As fensavo_server_admin_send_dataset_testCompletedEventHandler

        ''' <summary>
        ''' Each of the four work order materials variants has its own event, so a handler for one
        ''' variant is never called through another variant's event.
        ''' </summary>
        Public Event fensavo_get_work_order_materials_3_0Completed As fensavo_get_work_order_materials_3_0CompletedEventHandler

        Public Event fensavo_get_work_order_materials_2_5Completed As fensavo_get_work_order_materials_2_5CompletedEventHandler

        Public Event fensavo_get_work_order_materials_3_0_N_2Completed As fensavo_get_work_order_materials_3_0_N_2CompletedEventHandler

        Public Event fensavo_get_work_order_materials_direct_erpCompleted As fensavo_get_work_order_materials_direct_erpCompletedEventHandler

        ''' <summary>
        ''' Status lookups come in three forms, including a server admin one, and each has a
        ''' separate event.
        ''' </summary>
        Public Event fensavo_get_sys_statusCompleted As fensavo_get_sys_statusCompletedEventHandler

        Public Event fensavo_get_sys_status_2_6_ICompleted As fensavo_get_sys_status_2_6_ICompletedEventHandler

        Public Event fensavo_server_admin_get_sys_statusCompleted As fensavo_server_admin_get_sys_statusCompletedEventHandler

        ''' <summary>
        ''' Getting and saving the support user raise separate events, so code that saves and then
        ''' reloads needs handlers on both.
        ''' </summary>
        Public Event fensavo_get_support_userCompleted As fensavo_get_support_userCompletedEventHandler

        Public Event fensavo_save_support_userCompleted As fensavo_save_support_userCompletedEventHandler

    End Class

End Namespace
