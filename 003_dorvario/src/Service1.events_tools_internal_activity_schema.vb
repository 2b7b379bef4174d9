' Adds completion events to the SOAP client proxy Service1 for web calls on internal activity
' actions and schemas, tools, work order tool inserts, object parts and a running-order check.
' Each event has its own handler delegate type, so callers subscribe per operation, and the
' partial class merges these events with the rest of Service1.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Each suffixed variant has its own event, so a handler attached here is not called for the
    ''' by-machine list or any other variant.
    ''' </summary>
    Public Event fensavo_get_internal_activity_action_list_3_0_BCompleted As fensavo_get_internal_activity_action_list_3_0_BCompletedEventHandler

    Public Event fensavo_get_internal_activity_action_list_by_machineCompleted As fensavo_get_internal_activity_action_list_by_machineCompletedEventHandler

    Public Event fensavo_get_internal_activity_schema_linesCompleted As fensavo_get_internal_activity_schema_linesCompletedEventHandler

    Public Event fensavo_get_internal_activity_schema_lines_schema_idCompleted As fensavo_get_internal_activity_schema_lines_schema_idCompletedEventHandler

    Public Event fensavo_get_internal_activity_schema_headCompleted As fensavo_get_internal_activity_schema_headCompletedEventHandler

    ''' <summary>
    ''' fensavo_get_tools, fensavo_get_tools_3_0_C and fensavo_get_tools_main keep separate events,
    ''' so subscribe to the one matching the call made.
    ''' </summary>
    Public Event fensavo_get_toolsCompleted As fensavo_get_toolsCompletedEventHandler

    Public Event fensavo_get_tools_3_0_CCompleted As fensavo_get_tools_3_0_CCompletedEventHandler

    Public Event fensavo_get_used_toolsCompleted As fensavo_get_used_toolsCompletedEventHandler

    Public Event fensavo_get_used_tools_from_object_work_orderCompleted As fensavo_get_used_tools_from_object_work_orderCompletedEventHandler

    Public Event fensavo_get_work_order_tool_insertsCompleted As fensavo_get_work_order_tool_insertsCompletedEventHandler

    Public Event fensavo_get_work_order_tool_inserts_16_1_76Completed As fensavo_get_work_order_tool_inserts_16_1_76CompletedEventHandler

    Public Event fensavo_get_tool_typeCompleted As fensavo_get_tool_typeCompletedEventHandler

    Public Event fensavo_get_tools_mainCompleted As fensavo_get_tools_mainCompletedEventHandler

    ''' <summary>
    ''' The four parts-list variants each have separate events, and the single-part event below is
    ''' distinct again.
    ''' </summary>
    Public Event fensavo_get_object_parts_listCompleted As fensavo_get_object_parts_listCompletedEventHandler

    Public Event fensavo_get_object_parts_list_2_6_CCompleted As fensavo_get_object_parts_list_2_6_CCompletedEventHandler

    Public Event fensavo_get_object_parts_list_2_6_C_2Completed As fensavo_get_object_parts_list_2_6_C_2CompletedEventHandler

    Public Event fensavo_get_object_parts_list_3_0Completed As fensavo_get_object_parts_list_3_0CompletedEventHandler

    Public Event fensavo_get_object_partCompleted As fensavo_get_object_partCompletedEventHandler

    ''' <summary>
    ''' Any code holding a Service1 reference can add or remove handlers for this event.
    ''' </summary>
    Public Event fensavo_check_running_orderCompleted As fensavo_check_running_orderCompletedEventHandler

End Class
