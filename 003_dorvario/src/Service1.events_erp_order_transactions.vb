' Declares seventeen public events on a partial SOAP web service client proxy that inherits
' SoapHttpClientProtocol, each typed by its own completed-event handler delegate. Callers attach
' handlers with AddHandler or WithEvents, and a handler runs only when the class raises the
' matching event. Option Strict Off allows late binding and implicit narrowing conversions in this
' file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The quantity events come in three variants, and each is a separate event, so a handler
        ''' attached to one receives nothing from the other two.
        ''' </summary>
        Public Event fensavo_get_quantity_transactions_order_erp_3_0_SCompleted As fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_quantity_transactions_order_erp_3_0Completed As fensavo_get_quantity_transactions_order_erp_3_0CompletedEventHandler
        
        Public Event fensavo_get_quantity_transactions_order_erp26Completed As fensavo_get_quantity_transactions_order_erp26CompletedEventHandler
        
        ''' <summary>
        ''' A listener that wants every running-order completion must subscribe to all six running
        ''' events, because each has its own delegate type.
        ''' </summary>
        Public Event fensavo_get_running_transactions_order_erp24Completed As fensavo_get_running_transactions_order_erp24CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp25Completed As fensavo_get_running_transactions_order_erp25CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_3_0BCompleted As fensavo_get_running_transactions_order_erp_3_0BCompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_15_2_161Completed As fensavo_get_running_transactions_order_erp_15_2_161CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp_3_0Completed As fensavo_get_running_transactions_order_erp_3_0CompletedEventHandler
        
        Public Event fensavo_get_running_transactions_order_erp26Completed As fensavo_get_running_transactions_order_erp26CompletedEventHandler
        
        ''' <summary>
        ''' The seven stop events work the same way: one subscription per variant.
        ''' </summary>
        Public Event fensavo_get_stop_transactions_order_erp23Completed As fensavo_get_stop_transactions_order_erp23CompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp25Completed As fensavo_get_stop_transactions_order_erp25CompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp_3_0BCompleted As fensavo_get_stop_transactions_order_erp_3_0BCompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp_V15_0Completed As fensavo_get_stop_transactions_order_erp_V15_0CompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp_16_1_22Completed As fensavo_get_stop_transactions_order_erp_16_1_22CompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp_3_0Completed As fensavo_get_stop_transactions_order_erp_3_0CompletedEventHandler
        
        Public Event fensavo_get_stop_transactions_order_erp24Completed As fensavo_get_stop_transactions_order_erp24CompletedEventHandler
        
        ''' <summary>
        ''' A new variant needs both an event here and a matching handler delegate type.
        ''' </summary>
        Public Event fensavo_get_indir_transactions_erp23Completed As fensavo_get_indir_transactions_erp23CompletedEventHandler
    End Class
    
End Namespace
