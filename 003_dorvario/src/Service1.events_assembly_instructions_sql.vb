' Declares the completion events of a partial SOAP client class derived from
' SoapHttpClientProtocol, one per web-service operation on SQL execution, assembly parts and
' instructions, assembly PDFs, stored files, started orders, statistics and user-defined SQL.
' Option Strict Off applies to the whole file, so implicit narrowing conversions and late binding
' compile here.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Each Completed event has its own handler delegate type, so a subscriber must match that
    ''' delegate's signature rather than a shared one. An event with no attached handler is simply
    ''' not delivered, so callers who need the result must subscribe before starting the request.
    ''' </summary>
    Public Event fensavo_execute_sql_with_tags_15_2_145Completed As fensavo_execute_sql_with_tags_15_2_145CompletedEventHandler

    Public Event fensavo_get_assembly_assigned_partsCompleted As fensavo_get_assembly_assigned_partsCompletedEventHandler

    ''' <summary>
    ''' This is a separate event from the one without the machine suffix, so a handler attached to
    ''' only one of them never sees the other's completions.
    ''' </summary>
    Public Event fensavo_get_assembly_assigned_parts_with_machineCompleted As fensavo_get_assembly_assigned_parts_with_machineCompletedEventHandler

    Public Event fensavo_get_assembly_instructionsCompleted As fensavo_get_assembly_instructionsCompletedEventHandler

    ''' <summary>
    ''' The get and update instruction operations have distinct events, so code that reads and then
    ''' writes instructions needs a handler on each.
    ''' </summary>
    Public Event fensavo_update_assembly_instructionsCompleted As fensavo_update_assembly_instructionsCompletedEventHandler

    Public Event fensavo_get_assembly_pdfCompleted As fensavo_get_assembly_pdfCompletedEventHandler

    Public Event fensavo_get_file_from_dbCompleted As fensavo_get_file_from_dbCompletedEventHandler

    Public Event fensavo_save_assembly_pdfCompleted As fensavo_save_assembly_pdfCompletedEventHandler

    ''' <summary>
    ''' Each suffixed save variant has its own event and delegate type, so a handler written for one
    ''' save event cannot be attached to another.
    ''' </summary>
    Public Event fensavo_save_assembly_pdf_3_0_SCompleted As fensavo_save_assembly_pdf_3_0_SCompletedEventHandler

    Public Event fensavo_save_assembly_pdf_22_2_0Completed As fensavo_save_assembly_pdf_22_2_0CompletedEventHandler

    Public Event fensavo_insert_started_orders_instructionCompleted As fensavo_insert_started_orders_instructionCompletedEventHandler

    ''' <summary>
    ''' The numbered variant is independent of the plain insert event above; subscribe to the one
    ''' matching the call started.
    ''' </summary>
    Public Event fensavo_insert_started_orders_instruction_2Completed As fensavo_insert_started_orders_instruction_2CompletedEventHandler

    Public Event fensavo_update_card_statistics_createdCompleted As fensavo_update_card_statistics_createdCompletedEventHandler

    Public Event fensavo_update_assembly_started_ordersCompleted As fensavo_update_assembly_started_ordersCompletedEventHandler

    Public Event fensavo_attention_get_smartgrid_dataCompleted As fensavo_attention_get_smartgrid_dataCompletedEventHandler

    Public Event fensavo_get_sql_query_link_listCompleted As fensavo_get_sql_query_link_listCompletedEventHandler

    Public Event fensavo_internal_activities_set_deviationCompleted As fensavo_internal_activities_set_deviationCompletedEventHandler

    Public Event fensavo_get_userdefined_attention_sql_resultCompleted As fensavo_get_userdefined_attention_sql_resultCompletedEventHandler

    ''' <summary>
    ''' This is kept apart from the user-defined attention SQL result event, and each fires only its
    ''' own handlers.
    ''' </summary>
    Public Event fensavo_get_user_defined_sqlCompleted As fensavo_get_user_defined_sqlCompletedEventHandler

End Class
