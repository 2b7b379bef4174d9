' Declares one public completion event per web operation on the SOAP HTTP client proxy Service1,
' covering report layouts, SF142 and SF143 checks, activity, stop and improvement data, and a
' system message. Each event is typed by its own handler delegate, so a subscriber gets exactly
' the arguments that delegate defines. Only members of Service1 can raise these events with
' RaiseEvent, while callers attach handlers with AddHandler or through a WithEvents field.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event fensavo_get_internal_activity_checklist_action_idCompleted As fensavo_get_internal_activity_checklist_action_idCompletedEventHandler
        
        ''' <summary>
        ''' The report-layout events cover save, update, delete, load and load-all, each with its
        ''' own delegate, so one handler must be attached to each event it should hear.
        ''' </summary>
        Public Event fensavo_save_new_report_layoutCompleted As fensavo_save_new_report_layoutCompletedEventHandler
        
        Public Event fensavo_update_report_layoutCompleted As fensavo_update_report_layoutCompletedEventHandler
        
        Public Event fensavo_delete_report_layoutCompleted As fensavo_delete_report_layoutCompletedEventHandler
        
        Public Event fensavo_load_report_layoutCompleted As fensavo_load_report_layoutCompletedEventHandler
        
        Public Event fensavo_load_all_report_layoutCompleted As fensavo_load_all_report_layoutCompletedEventHandler
        
        ''' <summary>
        ''' The three SF142 checks are separate events, so a handler for one never fires for the
        ''' others.
        ''' </summary>
        Public Event fensavo_check_SF142Completed As fensavo_check_SF142CompletedEventHandler
        
        Public Event fensavo_check_SF142_20_0_10Completed As fensavo_check_SF142_20_0_10CompletedEventHandler
        
        Public Event fensavo_check_SF142_card_existsCompleted As fensavo_check_SF142_card_existsCompletedEventHandler
        
        Public Event fensavo_get_prev_card_noCompleted As fensavo_get_prev_card_noCompletedEventHandler
        
        Public Event fensavo_SF143_report_diffCompleted As fensavo_SF143_report_diffCompletedEventHandler
        
        Public Event fensavo_get_activity_listCompleted As fensavo_get_activity_listCompletedEventHandler
        
        Public Event fensavo_get_pivot_graph_overviewCompleted As fensavo_get_pivot_graph_overviewCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_infoCompleted As fensavo_get_internal_activity_infoCompletedEventHandler
        
        Public Event fensavo_get_single_stop_infoCompleted As fensavo_get_single_stop_infoCompletedEventHandler
        
        ''' <summary>
        ''' The improvement events cover get, update, save-new and delete, mirroring the
        ''' report-layout group.
        ''' </summary>
        Public Event fensavo_get_improvementsCompleted As fensavo_get_improvementsCompletedEventHandler
        
        Public Event fensavo_update_improvementsCompleted As fensavo_update_improvementsCompletedEventHandler
        
        Public Event fensavo_save_new_improvementCompleted As fensavo_save_new_improvementCompletedEventHandler
        
        Public Event fensavo_delete_improvementsCompleted As fensavo_delete_improvementsCompletedEventHandler
        
        ''' <summary>
        ''' Like every event here, it has no subscribers until a handler is attached.
        ''' </summary>
        Public Event fensavo_create_system_message_16_1_1Completed As fensavo_create_system_message_16_1_1CompletedEventHandler
        
    End Class
    
End Namespace
