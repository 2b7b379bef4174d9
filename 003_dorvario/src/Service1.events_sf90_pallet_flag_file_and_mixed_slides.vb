' Declares the public completion events of Service1, a SOAP client proxy class derived from
' SoapHttpClientProtocol, with one event per service operation. Each event is typed by its own
' delegate, so a subscriber attaches with AddHandler, or with Handles on a WithEvents field, and
' must match that delegate's signature. The class is partial and nothing in this block raises any
' of these events, so no state or call order is set here.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event here is a separate member, so a handler on this one never sees completions of
        ''' the numbered or DorlaVia variants below. Every variant in use needs its own subscription.
        ''' </summary>
        Public Event create_SF90_pallet_flag_fileCompleted As create_SF90_pallet_flag_fileCompletedEventHandler
        
        ''' <summary>
        ''' The three numbered pallet flag events are separate members with separate delegate types,
        ''' so a handler must be attached to each one it should observe.
        ''' </summary>
        Public Event create_SF90_pallet_flag_file_16_1_113Completed As create_SF90_pallet_flag_file_16_1_113CompletedEventHandler
        
        Public Event create_SF90_pallet_flag_file_16_1_116Completed As create_SF90_pallet_flag_file_16_1_116CompletedEventHandler
        
        Public Event create_SF90_pallet_flag_file_16_1_125Completed As create_SF90_pallet_flag_file_16_1_125CompletedEventHandler
        
        Public Event create_SF90_pallet_flag_file_DorlaViaCompleted As create_SF90_pallet_flag_file_DorlaViaCompletedEventHandler
        
        Public Event fensavo_get_checklist_header_pdfCompleted As fensavo_get_checklist_header_pdfCompletedEventHandler
        
        Public Event fensavo_attention_get_mixed_mode_slideCompleted As fensavo_attention_get_mixed_mode_slideCompletedEventHandler
        
        Public Event fensavo_fenlenex_access_21_5_0Completed As fensavo_fenlenex_access_21_5_0CompletedEventHandler
        
        Public Event fensavo_get_sql_query_link_resultCompleted As fensavo_get_sql_query_link_resultCompletedEventHandler
        
        Public Event fensavo_update_finished_date_single_machineCompleted As fensavo_update_finished_date_single_machineCompletedEventHandler
        
        Public Event fensavo_is_valid_employee_numberCompleted As fensavo_is_valid_employee_numberCompletedEventHandler
        
        Public Event fensavo_get_manual_internal_activitiesCompleted As fensavo_get_manual_internal_activitiesCompletedEventHandler
        
        Public Event fensavo_get_machine_locationsCompleted As fensavo_get_machine_locationsCompletedEventHandler
        
        ''' <summary>
        ''' Company language and employee language completions arrive on separate events, and
        ''' neither handler sees the other's result.
        ''' </summary>
        Public Event fensavo_get_company_system_languageCompleted As fensavo_get_company_system_languageCompletedEventHandler
        
        Public Event fensavo_get_employee_lang_codeCompleted As fensavo_get_employee_lang_codeCompletedEventHandler
        
        ''' <summary>
        ''' Getting, creating and deleting mixed slides each report through their own event, so code
        ''' that reacts to all three outcomes needs three subscriptions.
        ''' </summary>
        Public Event fensavo_get_user_attention_mixed_slidesCompleted As fensavo_get_user_attention_mixed_slidesCompletedEventHandler
        
        Public Event fensavo_create_user_attention_mixed_slideCompleted As fensavo_create_user_attention_mixed_slideCompletedEventHandler
        
        Public Event fensavo_delete_user_attention_mixed_slideCompleted As fensavo_delete_user_attention_mixed_slideCompletedEventHandler
        
    End Class
    
End Namespace
