' Declares completion events on a SOAP client proxy class, one per remote operation, so callers
' can subscribe handlers for each operation's outcome. The operations cover fetching transactions
' and pager alarms, marking SMS and email alarms as sent, updating running, stopped and quantity
' transaction states, and machine-hour reports. Each event has its own delegate type, so handlers
' get results typed for that one operation.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Declared as a plain Public Event, so callers attach with AddHandler or Handles, and raising
    ''' it with no subscribers does nothing.
    ''' </summary>
    Public Event fensavo_get_indir_transactions_erp25Completed As fensavo_get_indir_transactions_erp25CompletedEventHandler

    Public Event fensavo_get_pager_alarmsCompleted As fensavo_get_pager_alarmsCompletedEventHandler

    Public Event fensavo_update_sent_sms_alarmCompleted As fensavo_update_sent_sms_alarmCompletedEventHandler

    Public Event fensavo_update_sent_email_alarmCompleted As fensavo_update_sent_email_alarmCompletedEventHandler

    Public Event fensavo_update_sent_email_alarm_3_0Completed As fensavo_update_sent_email_alarm_3_0CompletedEventHandler

    Public Event fensavo_update_transactions_erpCompleted As fensavo_update_transactions_erpCompletedEventHandler

    ''' <summary>
    ''' The running-transaction update has four versioned events, each separate, so a handler added
    ''' to one is never called for the others.
    ''' </summary>
    Public Event fensavo_update_running_transactions_erp24Completed As fensavo_update_running_transactions_erp24CompletedEventHandler

    Public Event fensavo_update_running_transactions_erp_3_0Completed As fensavo_update_running_transactions_erp_3_0CompletedEventHandler

    Public Event fensavo_update_running_transactions_erp25Completed As fensavo_update_running_transactions_erp25CompletedEventHandler

    Public Event fensavo_update_running_transactions_erp23Completed As fensavo_update_running_transactions_erp23CompletedEventHandler

    Public Event fensavo_update_stop_transactions_erp23Completed As fensavo_update_stop_transactions_erp23CompletedEventHandler

    Public Event fensavo_update_stop_transactions_erp_3_0Completed As fensavo_update_stop_transactions_erp_3_0CompletedEventHandler

    Public Event fensavo_update_quantity_transactions_erp24Completed As fensavo_update_quantity_transactions_erp24CompletedEventHandler

    Public Event fensavo_update_quantity_transactions_erp_3_0Completed As fensavo_update_quantity_transactions_erp_3_0CompletedEventHandler

    Public Event fensavo_update_quantity_transactions_erp25Completed As fensavo_update_quantity_transactions_erp25CompletedEventHandler

    Public Event fensavo_update_indir_stop_transactions_erp23Completed As fensavo_update_indir_stop_transactions_erp23CompletedEventHandler

    ''' <summary>
    ''' The two machine-hour report events are likewise independent.
    ''' </summary>
    Public Event fensavo_report_machine_hour_dep_2_6_HCompleted As fensavo_report_machine_hour_dep_2_6_HCompletedEventHandler

    Public Event fensavo_report_machine_hourCompleted As fensavo_report_machine_hourCompletedEventHandler
End Class
