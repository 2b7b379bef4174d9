Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Event fensavo_get_dep_overview_client_3_0_OCompleted As fensavo_get_dep_overview_client_3_0_OCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_dep_overview_client_3_0_O_3Completed As fensavo_get_dep_overview_client_3_0_O_3CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_machineCompleted As fensavo_get_overview_machineCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_finished_ordersCompleted As fensavo_get_overview_finished_ordersCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_finished_orders_2Completed As fensavo_get_overview_finished_orders_2CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_running_ordersCompleted As fensavo_get_overview_running_ordersCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_scrapCompleted As fensavo_get_overview_scrapCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_overview_scrap_2Completed As fensavo_get_overview_scrap_2CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_priority_overviewCompleted As fensavo_get_priority_overviewCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_priority_overview_3_0Completed As fensavo_get_priority_overview_3_0CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_priority_overview_3_0_RCompleted As fensavo_get_priority_overview_3_0_RCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_my_dayCompleted As fensavo_get_my_dayCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_transaction_statusCompleted As fensavo_update_transaction_statusCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_update_transaction_status_3_0_SCompleted As fensavo_update_transaction_status_3_0_SCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_log_book_listCompleted As fensavo_get_log_book_listCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_log_book_list_2_4_ACompleted As fensavo_get_log_book_list_2_4_ACompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_log_book_list_2_4_BCompleted As fensavo_get_log_book_list_2_4_BCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_log_book_list_2_4_CCompleted As fensavo_get_log_book_list_2_4_CCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_log_book_list_2_4_DCompleted As fensavo_get_log_book_list_2_4_DCompletedEventHandler

End Class
