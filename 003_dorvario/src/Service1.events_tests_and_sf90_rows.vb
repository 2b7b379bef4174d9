Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Event fensavo_update_sf90_rowCompleted As fensavo_update_sf90_rowCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_sf90_box_rowsCompleted As fensavo_update_sf90_box_rowsCompletedEventHandler

    '''<remarks/>
    Public Event erp_connect_delete_cancelled_planned_ordersCompleted As erp_connect_delete_cancelled_planned_ordersCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_apply_calendar_adjustmentsCompleted As fensavo_apply_calendar_adjustmentsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_all_buffer_infoCompleted As fensavo_get_all_buffer_infoCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_tool_insertsCompleted As fensavo_get_tool_insertsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_tool_inserts_SF362Completed As fensavo_get_tool_inserts_SF362CompletedEventHandler

    '''<remarks/>
    Public Event JB_test_functionCompleted As JB_test_functionCompletedEventHandler

    '''<remarks/>
    Public Event test_bugsnagCompleted As test_bugsnagCompletedEventHandler

    '''<remarks/>
    Public Event test_bugsnag_method_logCompleted As test_bugsnag_method_logCompletedEventHandler

    '''<remarks/>
    Public Event test_SF105Completed As test_SF105CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_AGDA_to_object_user_importCompleted As fensavo_AGDA_to_object_user_importCompletedEventHandler

    '''<remarks/>
    Public Event sf292_should_skip_FBCompleted As sf292_should_skip_FBCompletedEventHandler

    '''<remarks/>
    Public Event pelrobex_test_process_valuesCompleted As pelrobex_test_process_valuesCompletedEventHandler

    '''<remarks/>
    Public Event test_fensavo_relog_employeeCompleted As test_fensavo_relog_employeeCompletedEventHandler

    '''<remarks/>
    Public Event pelrobex_test_wsCompleted As pelrobex_test_wsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_user_domain_codeCompleted As fensavo_get_user_domain_codeCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_server_admin_refresh_all_viewsCompleted As fensavo_server_admin_refresh_all_viewsCompletedEventHandler

    '''<remarks/>
    Public Event IFS_user_is_allowed_to_sign_inCompleted As IFS_user_is_allowed_to_sign_inCompletedEventHandler

    '''<remarks/>
    Public Event test_zallevio_M3_callCompleted As test_zallevio_M3_callCompletedEventHandler

End Class
