' Declares, on the SOAP client proxy class Service1, one public completion event for each listed
' remote operation, covering work orders, stored images, files, tools, stop reports, employee data
' and dashboard updates. Each event has its own handler delegate type, and callers attach handlers
' with AddHandler or with a WithEvents field and a Handles clause. Option Strict Off allows late
' binding and implicit narrowing conversions in this part of the class.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' RaiseEvent does nothing when an event has no subscribers, so a handler attached late misses
    ''' any raise that happened before it.
    ''' </summary>
    Public Event fensavo_update_ow_after_wo_start_SF180Completed As fensavo_update_ow_after_wo_start_SF180CompletedEventHandler

    ''' <summary>
    ''' These are instance events, so each Service1 object keeps its own handler lists, and
    ''' subscribing on one proxy has no effect on another.
    ''' </summary>
    Public Event fensavo_get_list_of_stored_imagesCompleted As fensavo_get_list_of_stored_imagesCompletedEventHandler

    Public Event fensavo_get_list_of_stored_images_informationCompleted As fensavo_get_list_of_stored_images_informationCompletedEventHandler

    Public Event fensavo_get_company_list_16_1_38Completed As fensavo_get_company_list_16_1_38CompletedEventHandler

    Public Event fensavo_get_opc_value_by_record_linkCompleted As fensavo_get_opc_value_by_record_linkCompletedEventHandler

    Public Event fensavo_update_dashboard_16_1_39Completed As fensavo_update_dashboard_16_1_39CompletedEventHandler

    Public Event fensavo_get_work_order_informationCompleted As fensavo_get_work_order_informationCompletedEventHandler

    Public Event fensavo_updated_started_internal_activity_card_no_and_p_orderCompleted As fensavo_updated_started_internal_activity_card_no_and_p_orderCompletedEventHandler

    Public Event fensavo_get_work_order_crew_sizeCompleted As fensavo_get_work_order_crew_sizeCompletedEventHandler

    Public Event fensavo_get_file_by_record_noCompleted As fensavo_get_file_by_record_noCompletedEventHandler

    Public Event fensavo_get_files_by_list_of_record_noCompleted As fensavo_get_files_by_list_of_record_noCompletedEventHandler

    Public Event fensavo_tool_has_structureCompleted As fensavo_tool_has_structureCompletedEventHandler

    Public Event fensavo_get_tool_structureCompleted As fensavo_get_tool_structureCompletedEventHandler

    ''' <summary>
    ''' The two stop-list events are separate members, so a handler attached to one is not run when
    ''' the other is raised.
    ''' </summary>
    Public Event fensavo_report_stop_list_16_1_44Completed As fensavo_report_stop_list_16_1_44CompletedEventHandler

    Public Event fensavo_report_stop_list_20_0_14Completed As fensavo_report_stop_list_20_0_14CompletedEventHandler

    Public Event fensavo_report_TAK_data_employee_insert_16_1_44Completed As fensavo_report_TAK_data_employee_insert_16_1_44CompletedEventHandler

    Public Event fensavo_update_work_order_infoCompleted As fensavo_update_work_order_infoCompletedEventHandler

    Public Event fensavo_get_work_order_info_textCompleted As fensavo_get_work_order_info_textCompletedEventHandler

    Public Event fensavo_get_work_order_info_text_by_companyCompleted As fensavo_get_work_order_info_text_by_companyCompletedEventHandler

End Class
