' Declares eighteen events on the Service1 SOAP client proxy, each typed by its own delegate so
' that a handler receives the arguments of that event's delegate. Other code subscribes with
' AddHandler or through a WithEvents field. Only code inside Service1, including its other partial
' parts, can raise these events. Each Service1 instance holds its own subscriber lists. Option
' Strict Off lets this file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent on an event with no subscribers does nothing, so raising
        ''' this event before any handler is attached is silently skipped.
        ''' </summary>
        Public Event fensavo_update_quantity_on_bundle_lineCompleted As fensavo_update_quantity_on_bundle_lineCompletedEventHandler
        
        Public Event fensavo_update_running_work_order_in_bundle_quantityCompleted As fensavo_update_running_work_order_in_bundle_quantityCompletedEventHandler
        
        Public Event fensavo_save_file_to_archiveCompleted As fensavo_save_file_to_archiveCompletedEventHandler
        
        Public Event fensavo_download_work_order_info_for_wmsCompleted As fensavo_download_work_order_info_for_wmsCompletedEventHandler
        
        Public Event fensavo_get_pallet_flag_erp_wms_reportingsCompleted As fensavo_get_pallet_flag_erp_wms_reportingsCompletedEventHandler
        
        Public Event fensavo_update_pallet_flag_erp_wms_reportings_statusCompleted As fensavo_update_pallet_flag_erp_wms_reportings_statusCompletedEventHandler
        
        Public Event fensavo_update_external_source_read_status_from_tableCompleted As fensavo_update_external_source_read_status_from_tableCompletedEventHandler
        
        Public Event fensavo_get_part_summation_production_report_machineCompleted As fensavo_get_part_summation_production_report_machineCompletedEventHandler
        
        ''' <summary>
        ''' This event has its own delegate type, separate from the event above, so a handler
        ''' attached to one is never called when the other is raised.
        ''' </summary>
        Public Event fensavo_get_part_summation_production_report_machine_24_3_0Completed As fensavo_get_part_summation_production_report_machine_24_3_0CompletedEventHandler
        
        Public Event fensavo_get_production_report_machine_shift_informationCompleted As fensavo_get_production_report_machine_shift_informationCompletedEventHandler
        
        Public Event fensavo_get_production_report_machine_shift_information_24_3_0Completed As fensavo_get_production_report_machine_shift_information_24_3_0CompletedEventHandler
        
        Public Event fensavo_get_report_to_archive_company_settingCompleted As fensavo_get_report_to_archive_company_settingCompletedEventHandler
        
        Public Event fensavo_report_scrap_visualisationCompleted As fensavo_report_scrap_visualisationCompletedEventHandler
        
        Public Event fensavo_upload_import_order_fileCompleted As fensavo_upload_import_order_fileCompletedEventHandler
        
        Public Event fensavo_get_empty_customer_order_infoCompleted As fensavo_get_empty_customer_order_infoCompletedEventHandler
        
        Public Event fensavo_update_customer_order_infoCompleted As fensavo_update_customer_order_infoCompletedEventHandler
        
        Public Event fensavo_get_customer_ordersCompleted As fensavo_get_customer_ordersCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached to this or any event here stays referenced by the Service1 instance
        ''' until RemoveHandler detaches it, which keeps the handler's target alive as long as the
        ''' proxy.
        ''' </summary>
        Public Event fensavo_update_erp_usersCompleted As fensavo_update_erp_usersCompletedEventHandler
        
    End Class
    
End Namespace
