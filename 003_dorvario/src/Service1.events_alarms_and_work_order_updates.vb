' Declares the completion events of a SOAP client proxy built on SoapHttpClientProtocol, which
' supplies the URL, timeout and HTTP transport. Each event is typed by its own handler delegate,
' so a handler written for one event cannot be attached to another. Callers subscribe with
' AddHandler or WithEvents and receive whatever arguments the class passes when it raises the
' event.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Because the class is Partial, these declarations merge with the rest of Service1.
        ''' Outside code can only add or remove handlers, and only Service1 itself can raise these
        ''' events.
        ''' </summary>
        Public Event fensavo_get_number_of_IA_to_performCompleted As fensavo_get_number_of_IA_to_performCompletedEventHandler

        Public Event fensavo_attention_get_symbol_8_colorCompleted As fensavo_attention_get_symbol_8_colorCompletedEventHandler

        Public Event fensavo_get_original_planned_end_dateCompleted As fensavo_get_original_planned_end_dateCompletedEventHandler

        Public Event fensavo_check_wo_existing_cardCompleted As fensavo_check_wo_existing_cardCompletedEventHandler

        Public Event fensavo_create_wo_start_jalvonorCompleted As fensavo_create_wo_start_jalvonorCompletedEventHandler

        Public Event fensavo_get_active_alarmCompleted As fensavo_get_active_alarmCompletedEventHandler

        Public Event fensavo_get_recent_alarmsCompleted As fensavo_get_recent_alarmsCompletedEventHandler

        Public Event fensavo_SF119_machine_stopped_warningCompleted As fensavo_SF119_machine_stopped_warningCompletedEventHandler

        Public Event fensavo_get_SF120_woCompleted As fensavo_get_SF120_woCompletedEventHandler

        Public Event fensavo_empty_priority_by_machine_idCompleted As fensavo_empty_priority_by_machine_idCompletedEventHandler

        Public Event fensavo_update_internal_activity_schema_15_2_86Completed As fensavo_update_internal_activity_schema_15_2_86CompletedEventHandler

        Public Event fensavo_get_machine_id_from_card_noCompleted As fensavo_get_machine_id_from_card_noCompletedEventHandler

        ''' <summary>
        ''' This is a separate event from fensavo_get_machine_id_from_card_noCompleted, so a handler
        ''' attached to one is not called when the other is raised.
        ''' </summary>
        Public Event fensavo_get_machine_id_from_card_no_16_1_20Completed As fensavo_get_machine_id_from_card_no_16_1_20CompletedEventHandler

        Public Event fensavo_get_machine_locations_15_2_89Completed As fensavo_get_machine_locations_15_2_89CompletedEventHandler

        Public Event fensavo_get_process_values_addressCompleted As fensavo_get_process_values_addressCompletedEventHandler

        Public Event fensavo_get_opc_process_values_15_2_89Completed As fensavo_get_opc_process_values_15_2_89CompletedEventHandler

        Public Event fensavo_get_work_order_info_from_record_noCompleted As fensavo_get_work_order_info_from_record_noCompletedEventHandler

        Public Event fensavo_search_parts_by_part_no_op_noCompleted As fensavo_search_parts_by_part_no_op_noCompletedEventHandler

        ''' <summary>
        ''' If no handler is attached, RaiseEvent does nothing in Visual Basic, so subscribing to
        ''' any of these events is optional.
        ''' </summary>
        Public Event fensavo_update_work_orderCompleted As fensavo_update_work_orderCompletedEventHandler

    End Class

End Namespace
