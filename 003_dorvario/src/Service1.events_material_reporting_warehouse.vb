' Declares the completion events of the SOAP client proxy Service1, one per service operation,
' covering machine status, running orders, monitor warehouse locations, batches, scrap codes, stop
' statistics and material reporting. Each event is typed by a delegate of the matching name, and
' callers attach handlers with AddHandler or a WithEvents field.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Suffixes such as _3_0 are part of the event and delegate names, so a handler must name the
    ''' exact variant it expects.
    ''' </summary>
    Public Event attention_get_controls_placement_data_3_0Completed As attention_get_controls_placement_data_3_0CompletedEventHandler

    ''' <summary>
    ''' The plain and _as_string status operations each have their own event, so a handler attached
    ''' to one never hears the other.
    ''' </summary>
    Public Event fensavo_ERP_get_all_machine_statusCompleted As fensavo_ERP_get_all_machine_statusCompletedEventHandler

    Public Event fensavo_ERP_get_all_machine_status_as_stringCompleted As fensavo_ERP_get_all_machine_status_as_stringCompletedEventHandler

    Public Event fensavo_get_running_orders_direct_connected_dsCompleted As fensavo_get_running_orders_direct_connected_dsCompletedEventHandler

    Public Event fensavo_get_monitor_warehouse_locationsCompleted As fensavo_get_monitor_warehouse_locationsCompletedEventHandler

    Public Event fensavo_get_monitor_batchCompleted As fensavo_get_monitor_batchCompletedEventHandler

    Public Event fensavo_get_monitor_scrap_codesCompleted As fensavo_get_monitor_scrap_codesCompletedEventHandler

    Public Event fensavo_get_material_reporting_infoCompleted As fensavo_get_material_reporting_infoCompletedEventHandler

    Public Event fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Completed As fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEventHandler

    Public Event fensavo_get_scrap_reason_categories_by_machineCompleted As fensavo_get_scrap_reason_categories_by_machineCompletedEventHandler

    Public Event fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompleted As fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEventHandler

    ''' <summary>
    ''' The three material reporting creation variants are separate events, so a caller listening to
    ''' the unsuffixed one misses completions of _16_1_118 and _15_2_159.
    ''' </summary>
    Public Event fensavo_create_material_reportingCompleted As fensavo_create_material_reportingCompletedEventHandler

    Public Event fensavo_create_material_reporting_16_1_118Completed As fensavo_create_material_reporting_16_1_118CompletedEventHandler

    Public Event fensavo_create_material_reporting_15_2_159Completed As fensavo_create_material_reporting_15_2_159CompletedEventHandler

    ''' <summary>
    ''' Like the creation events, each work order materials variant is a separate event, so
    ''' subscribe to the one matching the operation that was called.
    ''' </summary>
    Public Event fensavo_get_work_order_materials_15_2_161Completed As fensavo_get_work_order_materials_15_2_161CompletedEventHandler

    Public Event fensavo_get_work_order_materials_16_1_23Completed As fensavo_get_work_order_materials_16_1_23CompletedEventHandler

    Public Event fensavo_get_work_order_materials_16_1_80Completed As fensavo_get_work_order_materials_16_1_80CompletedEventHandler

    Public Event fensavo_create_FENBENIX_object_material_reportingCompleted As fensavo_create_FENBENIX_object_material_reportingCompletedEventHandler

End Class
