' Declares the completion events of a SOAP HTTP client proxy, one per remote operation. Each event
' is typed by its own handler delegate, so subscribers receive that operation's own argument type.
' Because the class is partial, these declarations merge with the rest of Service1 at compile
' time. Option Strict Off lets the class compile with implicit narrowing conversions and late
' binding.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent on an event with no attached handler does nothing, so a
        ''' completion with no subscriber is silently dropped.
        ''' </summary>
        Public Event fensavo_get_empty_erp_usersCompleted As fensavo_get_empty_erp_usersCompletedEventHandler
        
        Public Event fensavo_pj_ws_templateCompleted As fensavo_pj_ws_templateCompletedEventHandler
        
        Public Event fensavo_pj_test_loggingCompleted As fensavo_pj_test_loggingCompletedEventHandler
        
        ''' <summary>
        ''' Each alive variant has a separate event, so a handler attached here does not fire for
        ''' the alive2 or central alive operations.
        ''' </summary>
        Public Event fensavo_aliveCompleted As fensavo_aliveCompletedEventHandler
        
        Public Event fensavo_get_current_directoryCompleted As fensavo_get_current_directoryCompletedEventHandler
        
        Public Event fensavo_compiled_ws_versionCompleted As fensavo_compiled_ws_versionCompletedEventHandler
        
        Public Event fensavo_ws_machine_nameCompleted As fensavo_ws_machine_nameCompletedEventHandler
        
        Public Event fensavo_alive2Completed As fensavo_alive2CompletedEventHandler
        
        Public Event fensavo_central_aliveCompleted As fensavo_central_aliveCompletedEventHandler
        
        ''' <summary>
        ''' Each receive data version has its own event and delegate, so subscribing to one version
        ''' does not observe completions of the others.
        ''' </summary>
        Public Event fensavo_receive_dataCompleted As fensavo_receive_dataCompletedEventHandler
        
        Public Event fensavo_receive_data_3_0Completed As fensavo_receive_data_3_0CompletedEventHandler
        
        Public Event fensavo_receive_data_3_0_SCompleted As fensavo_receive_data_3_0_SCompletedEventHandler
        
        Public Event fensavo_receive_data_16_1_14Completed As fensavo_receive_data_16_1_14CompletedEventHandler
        
        Public Event fensavo_receive_data_16_1_19Completed As fensavo_receive_data_16_1_19CompletedEventHandler
        
        Public Event fensavo_receive_data_16_1_63Completed As fensavo_receive_data_16_1_63CompletedEventHandler
        
        Public Event fensavo_receive_data_16_1_70Completed As fensavo_receive_data_16_1_70CompletedEventHandler
        
        Public Event fensavo_receive_data_16_1_98Completed As fensavo_receive_data_16_1_98CompletedEventHandler
        
        Public Event fensavo_new_planned_work_order_batch_doneCompleted As fensavo_new_planned_work_order_batch_doneCompletedEventHandler
        
        ''' <summary>
        ''' The two scrap reason events are distinct, so code waiting on both operations must attach
        ''' a handler to each one.
        ''' </summary>
        Public Event fensavo_get_object_scrap_reasonCompleted As fensavo_get_object_scrap_reasonCompletedEventHandler
        
        Public Event fensavo_get_object_scrap_reason_2_2Completed As fensavo_get_object_scrap_reason_2_2CompletedEventHandler
        
    End Class
    
End Namespace
