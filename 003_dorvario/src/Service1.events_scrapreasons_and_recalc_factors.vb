Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_scrapreasons_for_machine_20_0_5Completed As fensavo_get_scrapreasons_for_machine_20_0_5CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_warehouselocation_from_monitorCompleted As fensavo_update_warehouselocation_from_monitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_set_monitor_warehouselocationCompleted As fensavo_set_monitor_warehouselocationCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sf256_textsCompleted As fensavo_get_sf256_textsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_eTouch_special_charactersCompleted As fensavo_get_eTouch_special_charactersCompletedEventHandler
        
        '''<remarks/>
        Public Event reset_SF_bufferCompleted As reset_SF_bufferCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF262_adjust_scrap_wo_endCompleted As fensavo_SF262_adjust_scrap_wo_endCompletedEventHandler
        
        '''<remarks/>
        Public Event update_cancellation_status_to_transferred_by_settingCompleted As update_cancellation_status_to_transferred_by_settingCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_SF265_automatic_wo_startCompleted As fensavo_SF265_automatic_wo_startCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_monitor_departmentCompleted As fensavo_get_monitor_departmentCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_last_pallet_flag_ID_by_card_noCompleted As fensavo_get_last_pallet_flag_ID_by_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_alternative_unit_recalc_factor_SF268Completed As fensavo_update_alternative_unit_recalc_factor_SF268CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_start_stop_wo_at_machineCompleted As fensavo_start_stop_wo_at_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF270_settingsCompleted As fensavo_get_SF270_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_alternative_unit_recalc_factor_SF271Completed As fensavo_update_alternative_unit_recalc_factor_SF271CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_server_admin_get_lang_codesCompleted As fensavo_server_admin_get_lang_codesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_status_20_0_12Completed As fensavo_get_machine_status_20_0_12CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_status_20_0_14Completed As fensavo_get_machine_status_20_0_14CompletedEventHandler
    End Class
    
End Namespace
