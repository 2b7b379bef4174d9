' Declares, on the SOAP client proxy class Service1, one public completion event per web-service
' operation, covering machine quantity queries, tool insert updates, machine settings and
' calendars, transactions and running-machine queries. Only the declarations live here; nothing in
' this part raises them, so callers attach handlers through AddHandler or a WithEvents field.
' Option Strict Off lets the class compile late-bound calls and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each event's signature comes from its named handler delegate, so the arguments a subscriber
    ''' receives are set by that delegate type, not by the event line.
    ''' </summary>
    Public Event fensavo_get_erp_transfer_machine_qtyCompleted As fensavo_get_erp_transfer_machine_qtyCompletedEventHandler
    
    Public Event fensavo_get_erp_transfer_machine_qty_3_0Completed As fensavo_get_erp_transfer_machine_qty_3_0CompletedEventHandler
    
    Public Event fensavo_update_tool_insertsCompleted As fensavo_update_tool_insertsCompletedEventHandler
    
    Public Event fensavo_update_tool_inserts_openCompleted As fensavo_update_tool_inserts_openCompletedEventHandler
    
    ''' <summary>
    ''' Operations ending in _3_0_S have their own event beside the plain one, so a handler attached
    ''' to one does not hear completions of the other.
    ''' </summary>
    Public Event fensavo_update_tool_inserts_open_3_0_SCompleted As fensavo_update_tool_inserts_open_3_0_SCompletedEventHandler
    
    Public Event fensavo_update_tool_inserts_watchCompleted As fensavo_update_tool_inserts_watchCompletedEventHandler
    
    Public Event fensavo_update_tool_inserts_closeCompleted As fensavo_update_tool_inserts_closeCompletedEventHandler
    
    Public Event fensavo_update_tool_inserts_close_3_0_SCompleted As fensavo_update_tool_inserts_close_3_0_SCompletedEventHandler
    
    Public Event fensavo_update_special_function2Completed As fensavo_update_special_function2CompletedEventHandler
    
    Public Event fensavo_update_special_function2_3_0_SCompleted As fensavo_update_special_function2_3_0_SCompletedEventHandler
    
    Public Event fensavo_update_transactionCompleted As fensavo_update_transactionCompletedEventHandler
    
    Public Event fensavo_check_if_order_runningCompleted As fensavo_check_if_order_runningCompletedEventHandler
    
    Public Event fensavo_update_machine_settings_2_4_ECompleted As fensavo_update_machine_settings_2_4_ECompletedEventHandler
    
    Public Event fensavo_update_machine_settings_3_0_SCompleted As fensavo_update_machine_settings_3_0_SCompletedEventHandler
    
    Public Event fensavo_update_machine_cat_zoneCompleted As fensavo_update_machine_cat_zoneCompletedEventHandler
    
    Public Event fensavo_update_machine_calendarCompleted As fensavo_update_machine_calendarCompletedEventHandler
    
    Public Event fensavo_update_machine_calendar_3_0_SCompleted As fensavo_update_machine_calendar_3_0_SCompletedEventHandler
    
    Public Event fensavo_get_number_of_stop_reasonCompleted As fensavo_get_number_of_stop_reasonCompletedEventHandler
    
    Public Event fensavo_get_running_machinesCompleted As fensavo_get_running_machinesCompletedEventHandler
    
End Class
