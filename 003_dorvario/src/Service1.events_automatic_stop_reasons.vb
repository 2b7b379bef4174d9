' Declares one public completion event per named service operation on a class that inherits
' SoapHttpClientProtocol, so its instances exchange SOAP messages over HTTP. Each event is typed
' by its own CompletedEventHandler delegate, and callers attach handlers to the events they care
' about. Nothing in these declarations fixes when or in what order the events are raised.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event keeps its own handler list, so a subscriber attached here hears only this
        ''' event and none of the others in the class.
        ''' </summary>
        Public Event fensavo_receive_scrap_16_1_112_tempCompleted As fensavo_receive_scrap_16_1_112_tempCompletedEventHandler

        Public Event fensavo_get_SF187_cavity_count_from_MonitorCompleted As fensavo_get_SF187_cavity_count_from_MonitorCompletedEventHandler

        Public Event fensavo_get_availability_statistics_16_1_75Completed As fensavo_get_availability_statistics_16_1_75CompletedEventHandler

        Public Event fensavo_get_statistics_eff_16_1_75Completed As fensavo_get_statistics_eff_16_1_75CompletedEventHandler

        ''' <summary>
        ''' These four automatic stop reason events (get, update, create, set) are independent, so a
        ''' handler for one is never called for another.
        ''' </summary>
        Public Event fensavo_get_automatic_stopreasonsCompleted As fensavo_get_automatic_stopreasonsCompletedEventHandler

        Public Event fensavo_update_auto_stopreasonsCompleted As fensavo_update_auto_stopreasonsCompletedEventHandler

        Public Event fensavo_create_auto_stopreasonsCompleted As fensavo_create_auto_stopreasonsCompletedEventHandler

        Public Event fensavo_create_detail_planning_16_1_77Completed As fensavo_create_detail_planning_16_1_77CompletedEventHandler

        Public Event fensavo_update_detail_planning_bundle_booked_machine_idCompleted As fensavo_update_detail_planning_bundle_booked_machine_idCompletedEventHandler

        Public Event fensavo_report_machine_analysis_16_1_77Completed As fensavo_report_machine_analysis_16_1_77CompletedEventHandler

        Public Event fensavo_set_automatic_stop_reasonsCompleted As fensavo_set_automatic_stop_reasonsCompletedEventHandler

        Public Event fensavo_get_module_settingsCompleted As fensavo_get_module_settingsCompletedEventHandler

        ''' <summary>
        ''' These five TAK insert events differ only by suffix, and each takes its own delegate
        ''' type, so each must be subscribed on its own.
        ''' </summary>
        Public Event fensavo_report_TAK_data_insert_table_16_1_78Completed As fensavo_report_TAK_data_insert_table_16_1_78CompletedEventHandler

        Public Event fensavo_report_TAK_data_insert_table_20_0_16Completed As fensavo_report_TAK_data_insert_table_20_0_16CompletedEventHandler

        Public Event fensavo_report_TAK_data_insert_table_20_0_17Completed As fensavo_report_TAK_data_insert_table_20_0_17CompletedEventHandler

        Public Event fensavo_report_TAK_data_insert_table_20_0_18Completed As fensavo_report_TAK_data_insert_table_20_0_18CompletedEventHandler

        Public Event fensavo_report_TAK_data_insert_table_21_11_0Completed As fensavo_report_TAK_data_insert_table_21_11_0CompletedEventHandler

    End Class

End Namespace
