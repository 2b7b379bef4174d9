' Declares the completion events of a SOAP client proxy, one for each category, zone and
' department overview operation, and each event is typed by its own handler delegate. Partial lets
' other declarations of Service1 add members to this same type. Inheriting SoapHttpClientProtocol
' supplies the SOAP-over-HTTP transport. Option Strict Off permits late binding and implicit
' narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Callers subscribe with AddHandler, or with a WithEvents Service1 variable and Handles;
    ''' raising an event that has no subscribers does nothing.
    ''' </summary>
    Public Event fensavo_get_cat_overviewCompleted As fensavo_get_cat_overviewCompletedEventHandler

    ''' <summary>
    ''' Each suffixed variant is a separate event with its own delegate type, so a handler attached
    ''' to one variant never receives another variant's completions.
    ''' </summary>
    Public Event fensavo_get_cat_overview_3_0Completed As fensavo_get_cat_overview_3_0CompletedEventHandler

    Public Event fensavo_get_cat_overview_15_2_0Completed As fensavo_get_cat_overview_15_2_0CompletedEventHandler

    Public Event fensavo_get_cat_overview_2_5Completed As fensavo_get_cat_overview_2_5CompletedEventHandler

    Public Event fensavo_get_cat_overview_client_3_0Completed As fensavo_get_cat_overview_client_3_0CompletedEventHandler

    Public Event fensavo_get_cat_overview_client_3_0_OCompleted As fensavo_get_cat_overview_client_3_0_OCompletedEventHandler

    Public Event fensavo_get_cat_overview_client_3_0_O_2Completed As fensavo_get_cat_overview_client_3_0_O_2CompletedEventHandler

    ''' <summary>
    ''' Unlike its neighbours, this name has no "cat" segment, so subscribing code must use it
    ''' exactly as written.
    ''' </summary>
    Public Event fensavo_get_overview_client_3_0_QCompleted As fensavo_get_overview_client_3_0_QCompletedEventHandler

    Public Event fensavo_get_zone_overviewCompleted As fensavo_get_zone_overviewCompletedEventHandler

    Public Event fensavo_get_zone_overview_3_0Completed As fensavo_get_zone_overview_3_0CompletedEventHandler

    Public Event fensavo_get_zone_overview_15_2_0Completed As fensavo_get_zone_overview_15_2_0CompletedEventHandler

    Public Event fensavo_get_zone_overview_client_3_0Completed As fensavo_get_zone_overview_client_3_0CompletedEventHandler

    Public Event fensavo_get_zone_overview_client_3_0_OCompleted As fensavo_get_zone_overview_client_3_0_OCompletedEventHandler

    Public Event fensavo_get_zone_overview_client_3_0_O_2Completed As fensavo_get_zone_overview_client_3_0_O_2CompletedEventHandler

    Public Event fensavo_get_department_dataCompleted As fensavo_get_department_dataCompletedEventHandler

    Public Event fensavo_get_dep_overviewCompleted As fensavo_get_dep_overviewCompletedEventHandler

    Public Event fensavo_get_dep_overview_3_0Completed As fensavo_get_dep_overview_3_0CompletedEventHandler

    Public Event fensavo_get_dep_overview_15_2_0Completed As fensavo_get_dep_overview_15_2_0CompletedEventHandler

    ''' <summary>
    ''' Events are instance members, so handlers attach to one Service1 instance and stay referenced
    ''' by it until RemoveHandler detaches them.
    ''' </summary>
    Public Event fensavo_get_dep_overview_client_3_0Completed As fensavo_get_dep_overview_client_3_0CompletedEventHandler

End Class
