Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Event fensavo_report_MTBFCompleted As fensavo_report_MTBFCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_MTBF_2_6_ICompleted As fensavo_report_MTBF_2_6_ICompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_machine_earned_hour_15_2_15Completed As fensavo_report_machine_earned_hour_15_2_15CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_machine_earned_hour_3_0_BCompleted As fensavo_report_machine_earned_hour_3_0_BCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_tool_listCompleted As fensavo_report_tool_listCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_tool_list_3_0_DCompleted As fensavo_report_tool_list_3_0_DCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_tool_list_3_0_GCompleted As fensavo_report_tool_list_3_0_GCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_tool_list_15_2_15Completed As fensavo_report_tool_list_15_2_15CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_availabilityCompleted As fensavo_report_availabilityCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_availability_15_2_15Completed As fensavo_report_availability_15_2_15CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_time_per_stopreasonCompleted As fensavo_report_time_per_stopreasonCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_scrap_differenceCompleted As fensavo_report_scrap_differenceCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_scrap_difference_3_0_ACompleted As fensavo_report_scrap_difference_3_0_ACompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_scrap_difference_15_2_15Completed As fensavo_report_scrap_difference_15_2_15CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_scrap_difference_per_weekCompleted As fensavo_report_scrap_difference_per_weekCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_scrap_difference_per_week_15_2_15Completed As fensavo_report_scrap_difference_per_week_15_2_15CompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_time_per_stopreason_listCompleted As fensavo_report_time_per_stopreason_listCompletedEventHandler

        '''<remarks/>
        Public Event fensavo_report_time_per_stopreason_list_2_6_HCompleted As fensavo_report_time_per_stopreason_list_2_6_HCompletedEventHandler

    End Class

End Namespace
