Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_save_generic_file_to_dbCompleted As fensavo_save_generic_file_to_dbCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_generic_file_to_db_16_1_108Completed As fensavo_save_generic_file_to_db_16_1_108CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_from_part_noCompleted As fensavo_get_part_from_part_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_friend_in_setupCompleted As fensavo_check_friend_in_setupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF138_dataCompleted As fensavo_get_SF138_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_parent_listCompleted As fensavo_get_machine_parent_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_production_report_kilo_per_hourCompleted As fensavo_get_production_report_kilo_per_hourCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_uncoded_stopsCompleted As fensavo_update_uncoded_stopsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_uncoded_stops_16_1_15Completed As fensavo_update_uncoded_stops_16_1_15CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_translated_specialfunction_descriptionsCompleted As fensavo_get_translated_specialfunction_descriptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_SF_translationsCompleted As fensavo_update_SF_translationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF_translationsCompleted As fensavo_get_SF_translationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_historyCompleted As fensavo_get_internal_activity_historyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_action_id_card_noCompleted As fensavo_get_internal_activity_action_id_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_performed_checklistCompleted As fensavo_get_internal_activity_performed_checklistCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF113_data_fensavoCompleted As fensavo_get_SF113_data_fensavoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_attention_get_object_dataCompleted As fensavo_attention_get_object_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_started_activities_with_checklistsCompleted As fensavo_get_started_activities_with_checklistsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_with_tagsCompleted As fensavo_execute_sql_with_tagsCompletedEventHandler
        
    End Class
    
End Namespace
