' Declares the completion events of a SOAP web service client. The class derives from
' SoapHttpClientProtocol, and each event has its own delegate type, so a subscriber receives only
' the completions it is attached to. Option Strict Off lets code in this class use late binding
' and implicit narrowing conversions without compile errors.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Handlers are attached with AddHandler or through a WithEvents field. Raising a Visual Basic
    ''' event with no subscribers does nothing, so a handler must be registered before the call it
    ''' listens for completes.
    ''' </summary>
    Public Event fensavo_get_SF41_infoCompleted As fensavo_get_SF41_infoCompletedEventHandler

    Public Event fensavo_get_company_nameCompleted As fensavo_get_company_nameCompletedEventHandler

    Public Event fensavo_get_stop_reason_descriptionCompleted As fensavo_get_stop_reason_descriptionCompletedEventHandler

    Public Event fensavo_get_unprinted_jobsCompleted As fensavo_get_unprinted_jobsCompletedEventHandler

    Public Event fensavo_get_newest_pallet_flagCompleted As fensavo_get_newest_pallet_flagCompletedEventHandler

    Public Event fensavo_set_print_job_statusCompleted As fensavo_set_print_job_statusCompletedEventHandler

    ''' <summary>
    ''' The numbered variants are separate events with their own delegate types. A handler on
    ''' fensavo_set_print_job_statusCompleted does not receive completions of this variant or of the
    ''' 15_2_159 one.
    ''' </summary>
    Public Event fensavo_set_print_job_status_21_13_0Completed As fensavo_set_print_job_status_21_13_0CompletedEventHandler

    Public Event fensavo_set_print_job_status_15_2_159Completed As fensavo_set_print_job_status_15_2_159CompletedEventHandler

    Public Event collector_get_SAP_parametersCompleted As collector_get_SAP_parametersCompletedEventHandler

    Public Event fensavo_get_operation_textsCompleted As fensavo_get_operation_textsCompletedEventHandler

    Public Event attention_get_tool_tipCompleted As attention_get_tool_tipCompletedEventHandler

    ''' <summary>
    ''' As with the numbered print-job status events, a handler on attention_get_tool_tipCompleted
    ''' does not receive completions of this variant.
    ''' </summary>
    Public Event attention_get_tool_tip_3_0Completed As attention_get_tool_tip_3_0CompletedEventHandler

    Public Event fensavo_get_stop_reason_categories_by_machineCompleted As fensavo_get_stop_reason_categories_by_machineCompletedEventHandler

    Public Event fensavo_get_stop_reasons_by_machineCompleted As fensavo_get_stop_reasons_by_machineCompletedEventHandler

    Public Event fensavo_get_specific_stop_reason_infoCompleted As fensavo_get_specific_stop_reason_infoCompletedEventHandler

    Public Event fensavo_get_partial_specific_stop_reason_infoCompleted As fensavo_get_partial_specific_stop_reason_infoCompletedEventHandler

    Public Event fensavo_get_preset_stop_reason_group_by_stop_codeCompleted As fensavo_get_preset_stop_reason_group_by_stop_codeCompletedEventHandler

    Public Event fensavo_get_stop_reason_by_categoryCompleted As fensavo_get_stop_reason_by_categoryCompletedEventHandler

    ''' <summary>
    ''' Each event here is independent. Code that needs both stop-reason and palette results must
    ''' subscribe to each event separately.
    ''' </summary>
    Public Event fensavo_ex_palettesCompleted As fensavo_ex_palettesCompletedEventHandler

End Class
