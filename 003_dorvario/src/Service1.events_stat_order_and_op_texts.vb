' Declares completion events for a SOAP HTTP client proxy class, one per remote operation:
' statistics by category and zone, order, card and machine lookups, good quantities, planned-order
' material, JSON import, scrap quantity, work-order start checks and operation texts. Callers get
' notified by attaching a handler with AddHandler, or through a WithEvents field and Handles.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each versioned variant, such as _3_0_J, _3_0_I or _3_0_R, is a separate event with its
        ''' own delegate type, so a handler attached to one never runs for another.
        ''' </summary>
        Public Event fensavo_get_statistics_category_3_0_JCompleted As fensavo_get_statistics_category_3_0_JCompletedEventHandler
        
        Public Event fensavo_get_statistics_zoneCompleted As fensavo_get_statistics_zoneCompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_3_0_ICompleted As fensavo_get_statistics_zone_3_0_ICompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_3_0_RCompleted As fensavo_get_statistics_zone_3_0_RCompletedEventHandler
        
        Public Event fensavo_get_statistics_zone_3_0_JCompleted As fensavo_get_statistics_zone_3_0_JCompletedEventHandler
        
        ''' <summary>
        ''' A handler must match the signature of its event's delegate type; several handlers on one
        ''' event run in the order they were attached.
        ''' </summary>
        Public Event fensavo_get_stat_orderCompleted As fensavo_get_stat_orderCompletedEventHandler
        
        Public Event fensavo_get_p_order_noCompleted As fensavo_get_p_order_noCompletedEventHandler
        
        Public Event fensavo_get_card_noCompleted As fensavo_get_card_noCompletedEventHandler
        
        Public Event fensavo_get_card_no_machineCompleted As fensavo_get_card_no_machineCompletedEventHandler
        
        Public Event fensavo_get_good_qtyCompleted As fensavo_get_good_qtyCompletedEventHandler
        
        Public Event fensavo_get_good_qty_2_6_ICompleted As fensavo_get_good_qty_2_6_ICompletedEventHandler
        
        Public Event fensavo_get_stat_order_machine_effCompleted As fensavo_get_stat_order_machine_effCompletedEventHandler
        
        Public Event fensavo_get_stat_order_stop_reason_newCompleted As fensavo_get_stat_order_stop_reason_newCompletedEventHandler
        
        Public Event fensavo_get_material_for_planned_orders_JeevesCompleted As fensavo_get_material_for_planned_orders_JeevesCompletedEventHandler
        
        ''' <summary>
        ''' Raising an event that has no attached handler does nothing in Visual Basic, so
        ''' subscribing is optional.
        ''' </summary>
        Public Event fensavo_import_json_dataCompleted As fensavo_import_json_dataCompletedEventHandler
        
        ''' <summary>
        ''' This name has no fensavo_ prefix; use it as it stands with AddHandler or Handles.
        ''' </summary>
        Public Event perform_jeeves_scrap_qtyCompleted As perform_jeeves_scrap_qtyCompletedEventHandler
        
        Public Event fensavo_verify_sf297_wo_startCompleted As fensavo_verify_sf297_wo_startCompletedEventHandler
        
        ''' <summary>
        ''' The empty-dataset and bulk-synch events are separate, so a caller needing both results
        ''' subscribes to each.
        ''' </summary>
        Public Event fensavo_get_empty_op_texts_datasetCompleted As fensavo_get_empty_op_texts_datasetCompletedEventHandler
        
        Public Event fensavo_bulk_synch_op_textsCompleted As fensavo_bulk_synch_op_textsCompletedEventHandler
        
    End Class
    
End Namespace
