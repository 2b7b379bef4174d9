Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Eltevik.localhost
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each numbered variant has its own event and delegate type, so a handler attached here
        ''' hears nothing from the other create or update variants. Subscribe to the exact variant
        ''' you call.
        ''' </summary>
        Public Event fensavo_create_checklist_line_23_4_0Completed As fensavo_create_checklist_line_23_4_0CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_24_5_0Completed As fensavo_create_checklist_line_24_5_0CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_25_4_0Completed As fensavo_create_checklist_line_25_4_0CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_22_5_0Completed As fensavo_create_checklist_line_22_5_0CompletedEventHandler
        
        Public Event fensavo_create_checklist_line_22_3_0Completed As fensavo_create_checklist_line_22_3_0CompletedEventHandler
        
        ''' <summary>
        ''' The update set has variants with no create counterpart, such as 20_0_9_2 and 20_0_14. Do
        ''' not pair handlers across the two sets by suffix.
        ''' </summary>
        Public Event fensavo_update_checklist_line_20_0_9_2Completed As fensavo_update_checklist_line_20_0_9_2CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_20_0_14Completed As fensavo_update_checklist_line_20_0_14CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_21_9_0Completed As fensavo_update_checklist_line_21_9_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_21_12_0Completed As fensavo_update_checklist_line_21_12_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_22_5_0Completed As fensavo_update_checklist_line_22_5_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_23_4_0Completed As fensavo_update_checklist_line_23_4_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_24_5_0Completed As fensavo_update_checklist_line_24_5_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_25_4_0Completed As fensavo_update_checklist_line_25_4_0CompletedEventHandler
        
        Public Event fensavo_update_checklist_line_22_3_0Completed As fensavo_update_checklist_line_22_3_0CompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handler does nothing, so a call
        ''' runs even when nobody subscribes.
        ''' </summary>
        Public Event fensavo_get_shift_handoverCompleted As fensavo_get_shift_handoverCompletedEventHandler
        
        Public Event fensavo_get_shift_handover_headerCompleted As fensavo_get_shift_handover_headerCompletedEventHandler
        
        Public Event fensavo_get_shift_overhand_schedulesCompleted As fensavo_get_shift_overhand_schedulesCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_time_schedulesCompleted As fensavo_get_internal_activity_time_schedulesCompletedEventHandler
    End Class
    
End Namespace
