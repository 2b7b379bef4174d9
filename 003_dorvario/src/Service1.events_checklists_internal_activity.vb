Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Event fensavo_get_SF199_suggested_qtyCompleted As fensavo_get_SF199_suggested_qtyCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_create_missing_insert_tools_from_virtual_toolCompleted As fensavo_create_missing_insert_tools_from_virtual_toolCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_report_scrap_on_latest_orderCompleted As fensavo_report_scrap_on_latest_orderCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_Monitor_SF174_tool_statusCompleted As fensavo_get_Monitor_SF174_tool_statusCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_internal_activity_files_for_adminCompleted As fensavo_get_internal_activity_files_for_adminCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_cycle_timeCompleted As fensavo_get_machine_cycle_timeCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_refresh_internal_activity_pdf_referenceCompleted As fensavo_refresh_internal_activity_pdf_referenceCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_copy_checklist_16_1_75Completed As fensavo_copy_checklist_16_1_75CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_copy_checklist_23_4_0Completed As fensavo_copy_checklist_23_4_0CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_checklist_16_1_75Completed As fensavo_update_checklist_16_1_75CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_create_checklist_16_1_75Completed As fensavo_create_checklist_16_1_75CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_checklist_head_rowCompleted As fensavo_get_checklist_head_rowCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_check_pallet_flag_status_PyramidCompleted As fensavo_check_pallet_flag_status_PyramidCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_SF203_summaryCompleted As fensavo_get_SF203_summaryCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_start_internal_activity_16_1_76Completed As fensavo_start_internal_activity_16_1_76CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_receive_scrap_16_1_76Completed As fensavo_receive_scrap_16_1_76CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_receive_scrap_16_1_80Completed As fensavo_receive_scrap_16_1_80CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_receive_scrap_16_1_112Completed As fensavo_receive_scrap_16_1_112CompletedEventHandler

End Class
