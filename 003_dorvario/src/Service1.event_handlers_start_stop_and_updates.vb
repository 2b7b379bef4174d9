' Declares the handler delegate types for the completion events of a long list of fensavo
' web-service operations, one delegate per operation. They sit at namespace level, so any class in
' the project can name them. Each delegate fixes a two-parameter Sub shape: a sender typed
' System.Object and an args object whose type belongs to that one operation. The two test_asynch
' delegates are the exception and take System.ComponentModel.AsyncCompletedEventArgs directly. The
' types hold no state and call nothing; they only let the compiler check that a method attached to
' a completion event has a compatible signature, and names that differ only by a suffix are
' separate types.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web.Services.Description
Imports System.Xml.Serialization

''' <summary>
''' The GeneratedCodeAttribute on this and every other delegate here records only a tool name and a
''' version string as metadata; it has no effect on how the delegate binds or runs. A method
''' attached through this type must be a Sub taking an Object and a
''' fensavo_start_Monitor_work_orderCompletedEventArgs, or a signature Visual Basic can relax to
''' that shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_Monitor_work_orderCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_Monitor_work_orderCompletedEventArgs)
''' <summary>
''' Visual Basic relaxed delegate conversion lets AddressOf bind a Sub with no parameters to this
''' type, dropping both arguments. Such a handler still runs, but it cannot read the sender or
''' anything in the args, so it cannot tell which call finished or what came back.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_assembly_partsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_assembly_partsCompletedEventArgs)
''' <summary>
''' The _3_0_S form is a separate operation from plain fensavo_start_assembly_parts. Its completion
''' arrives through this delegate, with an args type of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_assembly_parts_3_0_SCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_assembly_parts_3_0_SCompletedEventArgs)
''' <summary>
''' The declarations follow plain text order of the full names, not numeric order of the suffix:
''' 16_1_101 and 16_1_113 come before 16_1_76 because the character 1 sorts before 7. To find a
''' delegate, search for its full name rather than scanning by number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_16_1_101CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_16_1_101CompletedEventArgs)
''' <summary>
''' Each of the five 16_1 internal activity delegates, 101, 113, 76, 83 and 93, names its own args
''' type. Sharing the stem fensavo_start_internal_activity gives them no common delegate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_16_1_113CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_16_1_113CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_16_1_76CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_16_1_76CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_16_1_83CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_16_1_83CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_16_1_93CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_16_1_93CompletedEventArgs)
''' <summary>
''' Visual Basic gives no implicit conversion between two distinct delegate types, even when their
''' signatures match. A variable of this type cannot take a 16_1 internal activity delegate unless
''' that delegate is wrapped first, for example as AddressOf other.Invoke.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_20_0_10CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_20_0_10CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_21_0_7CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_21_0_7CompletedEventArgs)
''' <summary>
''' 21_12_0 and 21_12_1 on the next declaration differ only in their last digit, and each names a
''' different args type. A one-character slip in the suffix therefore selects another operation's
''' handler shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_21_12_0CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_21_12_0CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_internal_activity_21_12_1CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_internal_activity_21_12_1CompletedEventArgs)
''' <summary>
''' The name contains both start and stop, but there is only one delegate and one args type for it.
''' A handler that must act differently for the two cases has to tell them apart from what the args
''' carry, not from the delegate it was attached through.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_stop_wo_at_machineCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_stop_wo_at_machineCompletedEventArgs)
''' <summary>
''' This is the only start_work_order delegate with a 15_2 suffix. The next nine use 16_1, and they
''' are followed by 20_0_4, 21_4_0 and the word-suffixed with_part_no.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_15_2_164CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_15_2_164CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_117CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_117CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_121CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_121CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_123CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_123CompletedEventArgs)
''' <summary>
''' Ordinal text order puts 16_1_12 after 16_1_121 and 16_1_123. Comparing the names character by
''' character, the digit 1 that follows 12 in those two names sorts before the letter C that follows
''' 12 here. All three are distinct types with distinct args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_12CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_12CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_55CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_55CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_65CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_65CompletedEventArgs)
''' <summary>
''' The start_work_order suffixes 117, 12, 74 and 80 have no stop_work_order delegate with the same
''' suffix. The suffixes 121, 123, 55, 65 and 81 appear in both lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_74CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_74CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_80CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_80CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_16_1_81CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_16_1_81CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_20_0_4CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_20_0_4CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_21_4_0CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_21_4_0CompletedEventArgs)
''' <summary>
''' with_part_no closes the start_work_order group. It is the only member whose suffix is words
''' rather than digits, and it has its own args type like the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_start_work_order_with_part_noCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_start_work_order_with_part_noCompletedEventArgs)
''' <summary>
''' The suffix 20_0_23 also appears on update_fensavo_transactions_central_20_0_23 further down. The
''' shared suffix gives the two delegates no shared args type and no conversion between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_all_running_orders_20_0_23CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_all_running_orders_20_0_23CompletedEventArgs)
''' <summary>
''' 3_0_C and 3_0_S on the next declaration differ by one letter and bind to separate args classes.
''' The stop_all_running_orders family therefore has three delegate types, and none converts
''' implicitly to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_all_running_orders_3_0_CCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_all_running_orders_3_0_CCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_all_running_orders_3_0_SCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_all_running_orders_3_0_SCompletedEventArgs)
''' <summary>
''' A handler attached with AddHandler stays attached until RemoveHandler is given an equal
''' delegate, meaning the same method on the same target object. Removing a delegate built from
''' another instance's method leaves the first one in place.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_reason_is_forcedCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_reason_is_forcedCompletedEventArgs)
''' <summary>
''' This is the stop counterpart of the start_work_order delegate with the same suffix. The matching
''' suffix does not make the types shared: its e parameter is
''' fensavo_stop_work_order_16_1_121CompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_121CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_121CompletedEventArgs)
''' <summary>
''' The suffixes 123, 55, 65 and 81 each exist on both a start_work_order and a stop_work_order
''' delegate, and every one of those pairs uses separate args types. The suffixes 14, 32, 33 and 70
''' exist only in the stop list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_123CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_123CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_14CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_14CompletedEventArgs)
''' <summary>
''' 16_1_32 and 16_1_33 differ only in their last digit and are unrelated types. Each binds its own
''' stop_work_order args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_32CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_32CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_33CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_33CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_55CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_55CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_65CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_65CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_70CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_70CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stop_work_order_16_1_81CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stop_work_order_16_1_81CompletedEventArgs)
''' <summary>
''' A search for stop_reason finds stop_reason_is_forced and update_current_stop_reason but not this
''' delegate, because its stem is written stopresaon. Use the name exactly as it stands when wiring
''' a handler to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_stopresaon_reportCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_stopresaon_reportCompletedEventArgs)
''' <summary>
''' The 3_0_S suffix appears on five delegates in this file: start_assembly_parts,
''' stop_all_running_orders, subtract_from_batch, update_editeable_process_values and
''' update_internal_activity_action_list_checklist. Each 3_0_S form binds an args type different
''' from the one its plain or other-suffixed sibling uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_subtract_from_batchCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_subtract_from_batchCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_subtract_from_batch_3_0_SCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_subtract_from_batch_3_0_SCompletedEventArgs)
''' <summary>
''' suggest_scrap_qty and suggest_scrap_qty_by_p_order take different args types. Relaxed conversion
''' still lets one Sub declared with sender As Object and e As Object bind to both, because Object
''' is wider than any args type, but the handler must then cast e before reading it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_suggest_scrap_qtyCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_suggest_scrap_qtyCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_suggest_scrap_qty_by_p_orderCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_suggest_scrap_qty_by_p_orderCompletedEventArgs)
''' <summary>
''' The suffix 5119 is written as one run of digits with no underscores, unlike the
''' underscore-separated suffixes elsewhere. It is still simply part of the type name and selects
''' its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_synch_box_data_5119CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_synch_box_data_5119CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_synchronize_property_settingCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_synchronize_property_settingCompletedEventArgs)
''' <summary>
''' The test-named group has five members: task_test, test_JSON_event, test_asynch_call,
''' test_asynch_sql and test_delay. Only test_asynch_call and test_asynch_sql take
''' AsyncCompletedEventArgs; the other three have args types of their own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_task_testCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_task_testCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_terminate_internal_activitiesCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_terminate_internal_activitiesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_test_JSON_eventCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_test_JSON_eventCompletedEventArgs)
''' <summary>
''' AsyncCompletedEventArgs exposes only Error, Cancelled and UserState. A handler for this delegate
''' can learn whether the call failed or was cancelled, plus whatever UserState object is attached,
''' but no result value. The args' RaiseExceptionIfNecessary method is protected, so the handler
''' must test Error and Cancelled itself. Because AsyncCompletedEventArgs derives from EventArgs, a
''' Sub declared with an EventArgs parameter can also be attached through relaxed conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_test_asynch_callCompletedEventHandler(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
''' <summary>
''' Like fensavo_test_asynch_call, this carries no result value. A handler that ignores e.Error
''' treats a failed call as a success. Both delegates use the same args type, so one method with
''' that signature can be attached to either event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_test_asynch_sqlCompletedEventHandler(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_test_delayCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_test_delayCompletedEventArgs)
''' <summary>
''' There are four tool delegates: tool_has_structure, tool_id_availability, tool_service_reset and
''' tool_service_reset_15_2_169. Each binds a separate args type, and the 15_2_169 form is a
''' different delegate from plain tool_service_reset rather than an alias of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_tool_has_structureCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_tool_has_structureCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_tool_id_availabilityCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_tool_id_availabilityCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_tool_service_resetCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_tool_service_resetCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_tool_service_reset_15_2_169CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_tool_service_reset_15_2_169CompletedEventArgs)
''' <summary>
''' sender is typed Object in every delegate here, so a handler that needs the raising object must
''' cast it. TryCast yields Nothing when the sender is of another type, whereas DirectCast throws
''' InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_un_check_internal_activityCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_un_check_internal_activityCompletedEventArgs)
''' <summary>
''' Invoking a delegate variable that holds Nothing throws NullReferenceException, while RaiseEvent
''' on an event with no handlers does nothing. Code that stores one of these delegates and calls it
''' directly must check it for Nothing first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_undo_last_cancellationCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_undo_last_cancellationCompletedEventArgs)
''' <summary>
''' When several handlers are combined into one of these delegates, invoking it calls them in the
''' order they were added. If one handler throws, the handlers after it in the invocation list are
''' not called.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_KPICompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_KPICompletedEventArgs)
''' <summary>
''' update_KPI_transactions exists in four forms: plain, 2_6, 2_6_2 and 2_6_C. Both 2_6_2 and 2_6_C
''' extend the text 2_6, yet all four are separate types with separate args classes, and none of
''' them is update_KPI itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_KPI_transactionsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_KPI_transactionsCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_KPI_transactions_2_6CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_KPI_transactions_2_6CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_KPI_transactions_2_6_2CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_KPI_transactions_2_6_2CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_KPI_transactions_2_6_CCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_KPI_transactions_2_6_CCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_Margin_Intervals_MonitorCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_Margin_Intervals_MonitorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_OPC_dataCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_OPC_dataCompletedEventArgs)
''' <summary>
''' The SF-numbered names mix styles. SF34 and SF90 have no separator, SF_283 has one, and SF268 and
''' SF271 end their names, so a search for a given number must try both written forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_SF34_TextCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_SF34_TextCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_SF90_card_noCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_SF90_card_noCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_SF_283_currently_activeCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_SF_283_currently_activeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_SF_translationsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_SF_translationsCompletedEventArgs)
''' <summary>
''' SF268 here and SF271 on the next declaration share the stem
''' update_alternative_unit_recalc_factor and differ only in the trailing number. Each binds its own
''' args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_alternative_unit_recalc_factor_SF268CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_alternative_unit_recalc_factor_SF268CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_alternative_unit_recalc_factor_SF271CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_alternative_unit_recalc_factor_SF271CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_assembly_instructionsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_assembly_instructionsCompletedEventArgs)
''' <summary>
''' update_assembly_started_orders_instructions on the next declaration is not a variant of this
''' one. It is a separate delegate with its own args type, just as update_assembly_instructions just
''' above is.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_assembly_started_ordersCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_assembly_started_ordersCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_assembly_started_orders_instructionsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_assembly_started_orders_instructionsCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_auto_stopreasonsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_auto_stopreasonsCompletedEventArgs)
''' <summary>
''' update_fensavo_transactions_central exists in a plain form and a 20_0_23 form. A handler written
''' for one does not become a valid variable of the other delegate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_fensavo_transactions_centralCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_fensavo_transactions_centralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_fensavo_transactions_central_20_0_23CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_fensavo_transactions_central_20_0_23CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_fensavo_work_order_with_monitor_infoCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_fensavo_work_order_with_monitor_infoCompletedEventArgs)
''' <summary>
''' The batch counter operation has three delegate forms: this plain one, _26A and _2_6_A. The stem
''' alone is not enough to pick the handler type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_batch_counterCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_batch_counterCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_batch_counter_26ACompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_batch_counter_26ACompletedEventArgs)
''' <summary>
''' _2_6_A is not interchangeable with _26A above. Its args type is
''' fensavo_update_batch_counter_2_6_ACompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_batch_counter_2_6_ACompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_batch_counter_2_6_ACompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_bundle_headerCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_bundle_headerCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_card_statistics_createdCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_card_statistics_createdCompletedEventArgs)
''' <summary>
''' Six delegates here start with update_checklist or
''' update_internal_activity_action_list_checklist: update_checklist, update_checklist_16_1_75,
''' update_checklist_document_link, update_checklist_lines_pdf_view,
''' update_internal_activity_action_list_checklist_21_8_0 and
''' update_internal_activity_action_list_checklist_3_0_S. Each binds a distinct args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_checklistCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_checklistCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_checklist_16_1_75CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_checklist_16_1_75CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_checklist_document_linkCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_checklist_document_linkCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_checklist_lines_pdf_viewCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_checklist_lines_pdf_viewCompletedEventArgs)
''' <summary>
''' company_scrap_16_1_79 and company_scrap_status_central have different stems after company_scrap.
''' They are unrelated types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_company_scrap_16_1_79CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_company_scrap_16_1_79CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_company_scrap_status_centralCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_company_scrap_status_centralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_company_specific_translationCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_company_specific_translationCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_consumption_tool_template_infoCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_consumption_tool_template_infoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_current_stop_reasonCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_current_stop_reasonCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_customer_order_infoCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_customer_order_infoCompletedEventArgs)
''' <summary>
''' Eight delegates start with update_dashboard: this one, 16_1_39, object_layer_settings, objects,
''' and objects with the suffixes 16_1_102, 20_0_14, 20_0_24 and 20_0_8. No two of them share an
''' args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboardCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboardCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_16_1_39CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_16_1_39CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_object_layer_settingsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_object_layer_settingsCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_objectsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_objectsCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_objects_16_1_102CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_objects_16_1_102CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_objects_20_0_14CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_objects_20_0_14CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_objects_20_0_24CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_objects_20_0_24CompletedEventArgs)
''' <summary>
''' Text order again places 20_0_8 after 20_0_14 and 20_0_24, because the character 8 compares above
''' 1 and 2. It is a separate type from both of those.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_dashboard_objects_20_0_8CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_dashboard_objects_20_0_8CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_detail_planning_bundle_booked_machine_idCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_detail_planning_bundle_booked_machine_idCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_devexpress_report_layoutCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_devexpress_report_layoutCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_deviation_code_by_machineCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_deviation_code_by_machineCompletedEventArgs)
''' <summary>
''' update_editeable_process_values is declared in a plain form and a 3_0_S form just below. Attach
''' each event's handler through the delegate whose name matches the event exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_editeable_process_valuesCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_editeable_process_valuesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_editeable_process_values_3_0_SCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_editeable_process_values_3_0_SCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_employee_infoCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_employee_infoCompletedEventArgs)
''' <summary>
''' A handler can also be wired with a Handles clause on a WithEvents field. The method must then
''' match this delegate's signature or a shape Visual Basic can relax to it, such as no parameters
''' or wider parameter types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_erp_transfer_flagCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_erp_transfer_flagCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_erp_usersCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_erp_usersCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_external_source_read_status_from_tableCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_external_source_read_status_from_tableCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_finished_date_single_machineCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_finished_date_single_machineCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_generic_print_job_statusCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_generic_print_job_statusCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_handled_erp_order_status_changed_postCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_handled_erp_order_status_changed_postCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_historical_history_per_day_intervalCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_historical_history_per_day_intervalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_imported_json_statusCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_imported_json_statusCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_improvementsCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_improvementsCompletedEventArgs)
''' <summary>
''' erp23 is part of the stem itself, not an underscore-separated suffix. No other delegate here
''' carries the name update_indir_stop_transactions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_indir_stop_transactions_erp23CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_indir_stop_transactions_erp23CompletedEventArgs)
''' <summary>
''' The suffix 21_8_0 appears on both this checklist delegate and
''' update_internal_activity_action_list_status_21_8_0 below. Sharing the suffix does not make the
''' two types related.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_action_list_checklist_21_8_0CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_action_list_checklist_21_8_0CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_action_list_checklist_3_0_SCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_action_list_checklist_3_0_SCompletedEventArgs)
''' <summary>
''' The plural checklists in this name distinguishes it from the singular action_list_checklist
''' delegates above. It has its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_action_list_checklists_pdf_viewCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_action_list_checklists_pdf_viewCompletedEventArgs)
''' <summary>
''' update_internal_activity_action_list_status has two forms, 15_2_159 here and 21_8_0 on the next
''' declaration. Each binds a different args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_action_list_status_15_2_159CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_action_list_status_15_2_159CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_action_list_status_21_8_0CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_action_list_status_21_8_0CompletedEventArgs)
''' <summary>
''' update_internal_activity_checklist_value_by_name is declared only with the 16_1_15 suffix. Its
''' args type carries that same suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_checklist_value_by_name_16_1_15CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_checklist_value_by_name_16_1_15CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_files_statusCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_files_statusCompletedEventArgs)
''' <summary>
''' owner_15_2_105 and schema_15_2_86 below share the 15_2 prefix and the update_internal_activity
''' stem, but they are separate operations with separate args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_owner_15_2_105CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_owner_15_2_105CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_schema_15_2_86CompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_schema_15_2_86CompletedEventArgs)
''' <summary>
''' Like every delegate in this file, this one is a Sub, so a handler cannot return a value to the
''' code that invokes it. Its only way to pass anything back is to change the objects it was given
''' or state it can reach.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_update_internal_activity_valuesCompletedEventHandler(ByVal sender As System.Object, ByVal e As fensavo_update_internal_activity_valuesCompletedEventArgs)
