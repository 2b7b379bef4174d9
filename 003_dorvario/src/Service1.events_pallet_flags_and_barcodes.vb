Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_find_and_update_last_pallet_flag_noCompleted As fensavo_find_and_update_last_pallet_flag_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF90_get_last_record_no_by_card_noCompleted As fensavo_SF90_get_last_record_no_by_card_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF90_get_last_record_no_by_card_no_20_0_4Completed As fensavo_SF90_get_last_record_no_by_card_no_20_0_4CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_15_2_115Completed As fensavo_get_planned_orders_machine_15_2_115CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_13Completed As fensavo_get_planned_orders_machine_16_1_13CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_37Completed As fensavo_get_planned_orders_machine_16_1_37CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_52Completed As fensavo_get_planned_orders_machine_16_1_52CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_54Completed As fensavo_get_planned_orders_machine_16_1_54CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_56Completed As fensavo_get_planned_orders_machine_16_1_56CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_16_1_62Completed As fensavo_get_planned_orders_machine_16_1_62CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_exclude_running_ordersCompleted As fensavo_exclude_running_ordersCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_opc_machine_listCompleted As fensavo_get_opc_machine_listCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_is_fully_reported_card_noCompleted As fensavo_is_fully_reported_card_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_part_info_from_barcodeCompleted As fensavo_get_part_info_from_barcodeCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF132_save_scrap_by_base_rollCompleted As fensavo_SF132_save_scrap_by_base_rollCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF132_save_scrap_by_base_roll_21_10_0Completed As fensavo_SF132_save_scrap_by_base_roll_21_10_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_SF132_save_scrap_by_base_roll_21_11_0Completed As fensavo_SF132_save_scrap_by_base_roll_21_11_0CompletedEventHandler
    
End Class
