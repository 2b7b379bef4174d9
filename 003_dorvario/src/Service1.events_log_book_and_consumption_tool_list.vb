' Declares one completion event for each remote operation of the SOAP client proxy Service1, each
' typed by its own delegate so a handler gets that operation's specific result. Under the .NET
' event-based asynchronous pattern, callers attach a handler to an event before starting the
' matching call and read the outcome when the event fires. Option Strict Off allows implicit
' narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion of the machine log book query is reported separately from the category,
        ''' location, time, material, status and location-detail lookups declared below.
        ''' </summary>
        Public Event fensavo_get_log_book_on_machineCompleted As fensavo_get_log_book_on_machineCompletedEventHandler
        
        Public Event fensavo_get_shift_codes_periodCompleted As fensavo_get_shift_codes_periodCompletedEventHandler
        
        ''' <summary>
        ''' The three gph current-week events (shift, summary, shift target) each have their own
        ''' handler type, so a handler subscribed to one never receives another's result.
        ''' </summary>
        Public Event fensavo_get_gph_current_week_shiftCompleted As fensavo_get_gph_current_week_shiftCompletedEventHandler
        
        Public Event fensavo_get_gph_current_week_summaryCompleted As fensavo_get_gph_current_week_summaryCompletedEventHandler
        
        Public Event fensavo_get_gph_current_week_shift_targetCompleted As fensavo_get_gph_current_week_shift_targetCompletedEventHandler
        
        Public Event fensavo_get_current_shift_gpdCompleted As fensavo_get_current_shift_gpdCompletedEventHandler
        
        Public Event fensavo_get_log_book_categoryCompleted As fensavo_get_log_book_categoryCompletedEventHandler
        
        Public Event fensavo_get_log_book_locationCompleted As fensavo_get_log_book_locationCompletedEventHandler
        
        Public Event fensavo_get_log_book_timeCompleted As fensavo_get_log_book_timeCompletedEventHandler
        
        Public Event fensavo_get_log_book_materialCompleted As fensavo_get_log_book_materialCompletedEventHandler
        
        Public Event fensavo_get_log_book_statusCompleted As fensavo_get_log_book_statusCompletedEventHandler
        
        Public Event fensavo_get_log_book_location_detailCompleted As fensavo_get_log_book_location_detailCompletedEventHandler
        
        Public Event fensavo_get_order_types_listCompleted As fensavo_get_order_types_listCompletedEventHandler
        
        Public Event fensavo_get_color_listCompleted As fensavo_get_color_listCompletedEventHandler
        
        Public Event fensavo_get_consumption_tool_list_3_0_ACompleted As fensavo_get_consumption_tool_list_3_0_ACompletedEventHandler
        
        Public Event fensavo_update_consumption_tool_template_infoCompleted As fensavo_update_consumption_tool_template_infoCompletedEventHandler
        
        ''' <summary>
        ''' The two save variants, plain and _S, use distinct delegates, so each needs its own
        ''' subscription.
        ''' </summary>
        Public Event fensavo_save_new_manual_consumption_tool_3_0Completed As fensavo_save_new_manual_consumption_tool_3_0CompletedEventHandler
        
        Public Event fensavo_save_new_manual_consumption_tool_3_0_SCompleted As fensavo_save_new_manual_consumption_tool_3_0_SCompletedEventHandler
        
        ''' <summary>
        ''' Completes the free machine positions query, the last operation declared here.
        ''' </summary>
        Public Event fensavo_get_free_machine_positionsCompleted As fensavo_get_free_machine_positionsCompletedEventHandler
    End Class
    
End Namespace
