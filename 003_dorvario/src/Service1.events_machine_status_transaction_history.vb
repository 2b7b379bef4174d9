Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Event fensavo_get_transaction_history_per_hour_15_2_26Completed As fensavo_get_transaction_history_per_hour_15_2_26CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_transaction_history_detailCompleted As fensavo_get_transaction_history_detailCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_last_dataCompleted As fensavo_get_last_dataCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_statusCompleted As fensavo_get_machine_statusCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_dsCompleted As fensavo_get_machine_status_dsCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_2_5Completed As fensavo_get_machine_status_2_5CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_2_6_ACompleted As fensavo_get_machine_status_2_6_ACompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_2_6_CCompleted As fensavo_get_machine_status_2_6_CCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_2_6_DCompleted As fensavo_get_machine_status_2_6_DCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0Completed As fensavo_get_machine_status_3_0CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0_ECompleted As fensavo_get_machine_status_3_0_ECompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0_FCompleted As fensavo_get_machine_status_3_0_FCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0_GCompleted As fensavo_get_machine_status_3_0_GCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0_NCompleted As fensavo_get_machine_status_3_0_NCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_3_0_SCompleted As fensavo_get_machine_status_3_0_SCompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_16_1_76Completed As fensavo_get_machine_status_16_1_76CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_16_1_89Completed As fensavo_get_machine_status_16_1_89CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_16_1_95Completed As fensavo_get_machine_status_16_1_95CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_get_machine_status_16_1_97Completed As fensavo_get_machine_status_16_1_97CompletedEventHandler
End Class
