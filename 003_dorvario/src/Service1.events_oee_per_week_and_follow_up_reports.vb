' Declares, on the partial SOAP client proxy class, one completion event per report operation: OEE
' run time and per-week reports, stop lists, and follow-up reports on stop time and on production
' and scrap. Each event is typed by its own handler delegate, so a subscriber receives the
' arguments that match that one operation.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The event name is the operation name plus Completed, and any handler attached must match
        ''' the delegate type declared for that name.
        ''' </summary>
        Public Event fensavo_report_oee_2_run_time_16_1_118Completed As fensavo_report_oee_2_run_time_16_1_118CompletedEventHandler

        Public Event fensavo_report_oee_per_weekCompleted As fensavo_report_oee_per_weekCompletedEventHandler

        Public Event fensavo_report_oee_per_week_2_6_KCompleted As fensavo_report_oee_per_week_2_6_KCompletedEventHandler

        Public Event fensavo_report_oee_per_week_department_zone_categoryCompleted As fensavo_report_oee_per_week_department_zone_categoryCompletedEventHandler

        Public Event fensavo_report_oee_per_week_department_zone_category_2_6_KCompleted As fensavo_report_oee_per_week_department_zone_category_2_6_KCompletedEventHandler

        ''' <summary>
        ''' The plain stop list and each suffixed variant have separate events, so a handler on one
        ''' never receives completions of another.
        ''' </summary>
        Public Event fensavo_report_stop_listCompleted As fensavo_report_stop_listCompletedEventHandler

        Public Event fensavo_report_stop_list_3_0_GCompleted As fensavo_report_stop_list_3_0_GCompletedEventHandler

        Public Event fensavo_report_stop_list_3_0_MCompleted As fensavo_report_stop_list_3_0_MCompletedEventHandler

        Public Event fensavo_report_stop_list_2_6_ICompleted As fensavo_report_stop_list_2_6_ICompletedEventHandler

        Public Event fensavo_report_oee_department_per_weekCompleted As fensavo_report_oee_department_per_weekCompletedEventHandler

        ''' <summary>
        ''' The follow-up stop time variants are likewise split, one event per suffix, each with its
        ''' own delegate type.
        ''' </summary>
        Public Event fensavo_report_follow_up_stop_time_2_3_DCompleted As fensavo_report_follow_up_stop_time_2_3_DCompletedEventHandler

        Public Event fensavo_report_follow_up_stop_time_3_0_CCompleted As fensavo_report_follow_up_stop_time_3_0_CCompletedEventHandler

        Public Event fensavo_report_follow_up_stop_time_15_2_15Completed As fensavo_report_follow_up_stop_time_15_2_15CompletedEventHandler

        Public Event fensavo_report_follow_up_stop_time_3_0_NCompleted As fensavo_report_follow_up_stop_time_3_0_NCompletedEventHandler

        ''' <summary>
        ''' The production and scrap follow-ups get one event per operation, like the reports above.
        ''' </summary>
        Public Event fensavo_report_follow_up_prod_tot_scrap_timeCompleted As fensavo_report_follow_up_prod_tot_scrap_timeCompletedEventHandler

        Public Event fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompleted As fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompletedEventHandler

        Public Event fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompleted As fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompletedEventHandler

    End Class

End Namespace
