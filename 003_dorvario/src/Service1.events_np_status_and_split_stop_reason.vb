' Declares completion events on the SOAP client proxy class Service1, one per web operation, each
' typed by its own handler delegate so that subscribers attach per operation. Option Strict Off
' lets this file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only code inside Service1 can raise these events with RaiseEvent; other code can only
        ''' attach or detach handlers through AddHandler, RemoveHandler, or a WithEvents field with
        ''' Handles.
        ''' </summary>
        Public Event fensavo_attention_get_np_overview_dataCompleted As fensavo_attention_get_np_overview_dataCompletedEventHandler
        
        Public Event fensavo_get_rolling_24_hours_prod_qtyCompleted As fensavo_get_rolling_24_hours_prod_qtyCompletedEventHandler
        
        Public Event fensavo_get_np_statusCompleted As fensavo_get_np_statusCompletedEventHandler
        
        Public Event fensavo_get_np_colorCompleted As fensavo_get_np_colorCompletedEventHandler
        
        Public Event fensavo_start_assembly_partsCompleted As fensavo_start_assembly_partsCompletedEventHandler
        
        ''' <summary>
        ''' The suffixed variant is a separate event, so subscribing to
        ''' fensavo_start_assembly_partsCompleted does not subscribe to this one.
        ''' </summary>
        Public Event fensavo_start_assembly_parts_3_0_SCompleted As fensavo_start_assembly_parts_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_assembly_started_ordersCompleted As fensavo_get_assembly_started_ordersCompletedEventHandler
        
        Public Event fensavo_get_assembly_started_orderCompleted As fensavo_get_assembly_started_orderCompletedEventHandler
        
        Public Event fensavo_get_assembly_started_orders_instructionsCompleted As fensavo_get_assembly_started_orders_instructionsCompletedEventHandler
        
        Public Event fensavo_split_stop_reasonCompleted As fensavo_split_stop_reasonCompletedEventHandler
        
        ''' <summary>
        ''' Like the start assembly pair, the plain and 3_0 split stop reason events are
        ''' independent, so a handler on one is not called for the other.
        ''' </summary>
        Public Event fensavo_split_stop_reason_3_0Completed As fensavo_split_stop_reason_3_0CompletedEventHandler
        
        Public Event fensavo_split_stop_reason_by_datesCompleted As fensavo_split_stop_reason_by_datesCompletedEventHandler
        
        ''' <summary>
        ''' The by-dates events add two more independent events, making four split stop reason
        ''' events in all.
        ''' </summary>
        Public Event fensavo_split_stop_reason_by_dates_3_0Completed As fensavo_split_stop_reason_by_dates_3_0CompletedEventHandler
        
        Public Event fensavo_eTouch_search_stop_reason_groupCompleted As fensavo_eTouch_search_stop_reason_groupCompletedEventHandler
        
        Public Event fensavo_search_cardCompleted As fensavo_search_cardCompletedEventHandler
        
        Public Event fensavo_get_scrap_statistics_by_dateCompleted As fensavo_get_scrap_statistics_by_dateCompletedEventHandler
        
        Public Event fensavo_get_scrap_statistics_by_date_3_0Completed As fensavo_get_scrap_statistics_by_date_3_0CompletedEventHandler
        
        ''' <summary>
        ''' The three scrap statistics events are distinct members, so a subscriber that wants all
        ''' three must attach to each one.
        ''' </summary>
        Public Event fensavo_get_scrap_statistics_by_date_16_1_27Completed As fensavo_get_scrap_statistics_by_date_16_1_27CompletedEventHandler
        
    End Class
    
End Namespace
