Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Event fensavo_get_tool_insertCompleted As fensavo_get_tool_insertCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_free_taken_insertCompleted As fensavo_get_tool_free_taken_insertCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_free_insertCompleted As fensavo_get_tool_free_insertCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_free_insert_2_4_HCompleted As fensavo_get_tool_free_insert_2_4_HCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_free_insert_16_1_73Completed As fensavo_get_tool_free_insert_16_1_73CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_free_insert_16_1_75Completed As fensavo_get_tool_free_insert_16_1_75CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_save_tool_insertsCompleted As fensavo_save_tool_insertsCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_save_tool_inserts_2_4_ACompleted As fensavo_save_tool_inserts_2_4_ACompletedEventHandler

        '''<remarks/>
        Public Event fensavo_save_tool_inserts_2_4_BCompleted As fensavo_save_tool_inserts_2_4_BCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_tool_insert_log_historyCompleted As fensavo_get_tool_insert_log_historyCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_receive_scrapCompleted As fensavo_receive_scrapCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stat_order_stop_reason_3_0_NCompleted As fensavo_get_stat_order_stop_reason_3_0_NCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stat_order_stop_reason_3_0_CCompleted As fensavo_get_stat_order_stop_reason_3_0_CCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stop_reason_order_newCompleted As fensavo_get_stop_reason_order_newCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stop_reason_order_new_etouchCompleted As fensavo_get_stop_reason_order_new_etouchCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stat_order_statistics_machine_eff_3_0_ICompleted As fensavo_get_stat_order_statistics_machine_eff_3_0_ICompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_stat_order_statistics_machine_eff_3_0_MCompleted As fensavo_get_stat_order_statistics_machine_eff_3_0_MCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_get_statistics_machineCompleted As fensavo_get_statistics_machineCompletedEventHandler

    End Class

End Namespace
