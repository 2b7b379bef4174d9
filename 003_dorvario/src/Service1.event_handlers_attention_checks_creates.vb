' Declares the callback signatures a caller uses to learn that an asynchronous web-service
' operation has finished. Each public delegate matches one remote operation by name and takes the
' sender as Object plus an event-args object. Every delegate except the clear_performance_monitor
' one uses an args class named after the same operation, so each operation's outcome reaches its
' handler with its own type. The delegates hold no state and need no call order among themselves;
' they only fix the shape a handler method must have. Option Strict Off allows implicit narrowing
' and late binding in this file, but these declarations rely on neither.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The attribute's two strings name the producing tool and its version. Tools and reflection read
''' them; they do not change how the delegate is invoked. A handler must match the delegate's
''' parameter list, and the attribute plays no part in that.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Save_Planning_Monitor2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Save_Planning_Monitor2CompletedEventArgs)

''' <summary>
''' Save_Planning_Monitor and Save_Planning_Monitor2 are separate delegate types with the same
''' shape. An instance of one cannot be stored in a variable of the other. A single method whose two
''' parameters are both declared As Object can still be attached to either through AddressOf,
''' because Visual Basic relaxed delegate conversion accepts wider parameter types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Save_Planning_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Save_Planning_MonitorCompletedEventArgs)

''' <summary>
''' The args type repeats the operation name exactly, including its capitals and underscores. A
''' rename must change the delegate, its args class and every place that names them together, or the
''' declarations stop compiling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Save_Planning_by_Priority_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Save_Planning_by_Priority_MonitorCompletedEventArgs)

''' <summary>
''' The spelling here ends in "_Monitor_2", while the delegate above ends in "Monitor2" with no
''' underscore. Each name must be used as it stands. When several handlers are combined on one
''' instance, Invoke calls them one after another in the order they were attached. An exception
''' thrown by one handler stops the ones after it from running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Save_Planning_by_Priority_Monitor_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Save_Planning_by_Priority_Monitor_2CompletedEventArgs)

''' <summary>
''' Because sender is typed Object, a handler must cast it, for example with TryCast, before calling
''' members on it. Under Option Strict Off a late-bound call on sender compiles, but it fails only
''' at run time if the member does not exist.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Rennenor_delete_planned_order_and_materialsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Rennenor_delete_planned_order_and_materialsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_active_SF_affecting_stopreason_codingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_active_SF_affecting_stopreason_codingCompletedEventArgs)

''' <summary>
''' Both parameters are ByVal, so a handler that assigns a new value to sender or e changes only its
''' own local copy. The code that raised the event never sees that assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_batch_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_batch_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_order_documentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_order_documentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_single_work_order_operations_to_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_single_work_order_operations_to_planningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_to_my_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_to_my_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_adjust_stop_reason_15_2_103CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_adjust_stop_reason_15_2_103CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_admin_get_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_admin_get_process_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_admin_get_process_values_choosen_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_admin_get_process_values_choosen_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_after_start_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_after_start_work_orderCompletedEventArgs)

''' <summary>
''' alive2 and alive below have separate delegates and separate args classes. A handler wired only
''' to one of them never runs when the other completes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_alive2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_alive2CompletedEventArgs)

''' <summary>
''' The handler runs on whatever thread raises the completion. Code that touches user-interface
''' controls from here must not assume it is on the UI thread unless the raising code marshals the
''' call there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_aliveCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_aliveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_application_sign_inCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_application_sign_inCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_apply_calendar_adjustmentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_apply_calendar_adjustmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_apply_default_part_settings_to_all_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_apply_default_part_settings_to_all_partsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_apply_default_tool_settings_to_all_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_apply_default_tool_settings_to_all_toolsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_apply_default_tool_settings_to_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_apply_default_tool_settings_to_toolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_approved_sign_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_approved_sign_by_p_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_assembly_event_loggCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_assembly_event_loggCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_valraro_kund_artCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_valraro_kund_artCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_current_and_next_order_tool_tipCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_current_and_next_order_tool_tipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_debug_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_debug_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_first_running_order_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_first_running_order_at_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_mixed_mode_slideCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_mixed_mode_slideCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_np_overview_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_np_overview_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_object_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_object_dataCompletedEventArgs)

''' <summary>
''' This operation has only the name ending in "v2_3_0" and no shorter variant, so the full suffix
''' is part of the only name available for wiring the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_setup_data_v2_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_setup_data_v2_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_smartgraph_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_smartgraph_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_smartgrid_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_smartgrid_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_symbol_8_colorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_symbol_8_colorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_verify_company_slideCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_verify_company_slideCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_batch_revoke_correctionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_batch_revoke_correctionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_batch_scrap_correctionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_batch_scrap_correctionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_bulk_synch_op_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_bulk_synch_op_textsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_calculate_gold_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_calculate_gold_partCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_calculate_performance_reviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_calculate_performance_reviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_calculate_planned_and_possible_production_todayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_calculate_planned_and_possible_production_todayCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_cancel_forced_stopCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_cancel_forced_stopCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_cancel_imported_json_file_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_cancel_imported_json_file_transferCompletedEventArgs)

''' <summary>
''' cancel_pallet_flag_erp_reportings_status and its "_21_3_0" variant below take different args
''' types. Moving a caller from one to the other means attaching to the other completion and
''' changing the handler's e parameter to the matching args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_cancel_fenbenix_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_cancel_fenbenix_certificateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_card_no_was_started_earlierCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_card_no_was_started_earlierCompletedEventArgs)

''' <summary>
''' central_alive is a third liveness-style operation with its own args class. Its completions are
''' separate from those of alive and alive2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_central_aliveCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_central_aliveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_central_local_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_central_local_testCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_change_password_valraro_appCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_change_password_valraro_appCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_change_tool_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_change_tool_idCompletedEventArgs)

''' <summary>
''' check_SF142, check_SF142_20_0_10 and check_SF142_card_exists each get their own delegate. Code
''' that must react to all three needs three separate AddHandler wirings, because no shared delegate
''' type links them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF142CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF142CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF142_20_0_10CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF142_20_0_10CompletedEventArgs)

''' <summary>
''' The "card_exists" variant differs in name from the other two SF142 checks, not only in a numeric
''' suffix. Its args class is therefore distinct as well, and nothing here shows that it has the
''' same members as theirs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF142_card_existsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF142_card_existsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF211CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF211CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF257CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF257CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_SF258CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_SF258CompletedEventArgs)

''' <summary>
''' check_cancellation and check_cancellation_3_0_S are parallel operations. Choosing between them
''' at the call site also decides which args class the handler receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_cancellationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_cancellationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_cancellation_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_cancellation_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_consumption_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_consumption_toolCompletedEventArgs)

''' <summary>
''' The longer name ending in "_3_0_A" is its own operation, not an overload of
''' check_consumption_tool above. Delegates cannot be overloaded by name, so each operation needs a
''' distinct identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_consumption_tool_machine_part_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_consumption_tool_machine_part_3_0_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_days_in_calendar_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_days_in_calendar_templateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_delete_daytypeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_delete_daytypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_eTouch_updateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_eTouch_updateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_escalation_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_escalation_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_existing_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_existing_batchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_existing_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_existing_orderCompletedEventArgs)

''' <summary>
''' check_existing_order and its "_3_0_R" variant, like check_existing_wo nearby, each expose only
''' their own args type. A handler written for one cannot be reused for another unless its e
''' parameter is widened to a common type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_existing_order_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_existing_order_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_existing_woCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_existing_woCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_friend_in_setupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_friend_in_setupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_if_company_existsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_if_company_existsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_if_order_runningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_if_order_runningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_late_start_SF_25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_late_start_SF_25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_material_withdrawal_by_criteriaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_material_withdrawal_by_criteriaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_monitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_operation_status_updateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_operation_status_updateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_pallet_flag_status_PyramidCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_pallet_flag_status_PyramidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_planned_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_planned_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_prepare_status_beyond_plannedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_prepare_status_beyond_plannedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_running_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_running_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_sf148_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_sf148_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_sf278_inheritedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_sf278_inheritedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_sf297CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_sf297CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_signed_in_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_signed_in_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_sys_db_changes_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_sys_db_changes_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_translation_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_translation_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_version_upgradeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_version_upgradeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_wo_existing_cardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_wo_existing_cardCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_internal_activity_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_internal_activity_selectionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_internal_activity_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_internal_activity_valuesCompletedEventArgs)

''' <summary>
''' This is the only delegate here whose e parameter is the plain
''' System.ComponentModel.AsyncCompletedEventArgs rather than an operation-specific class. Its
''' handler therefore receives no result value, only Error, Cancelled and UserState. A handler
''' should treat a non-Nothing Error as failure and check Cancelled before assuming the operation
''' ran. It can use UserState to tell apart overlapping calls started with different state objects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_performance_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' A handler stays attached until RemoveHandler is called with the same method on the same target
''' object. Leaving it attached after one call makes every later completion of the same operation
''' invoke it again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_running_order_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_running_order_bufferCompletedEventArgs)

''' <summary>
''' The dratenex_ delegates use a different name prefix from the fensavo_ ones but have exactly the
''' same shape. The signature itself does nothing to group or distinguish them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dratenex_security_page_nameCompletedEventHandler(ByVal sender As Object, ByVal e As dratenex_security_page_nameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dratenex_security_per_siteCompletedEventHandler(ByVal sender As Object, ByVal e As dratenex_security_per_siteCompletedEventArgs)

''' <summary>
''' Raising an event through RaiseEvent does nothing when no handler is attached. Calling Invoke
''' directly on a delegate variable that is Nothing throws a NullReferenceException, so direct
''' invocation needs a Nothing check first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dratenex_sysadmCompletedEventHandler(ByVal sender As Object, ByVal e As dratenex_sysadmCompletedEventArgs)

''' <summary>
''' dratenex_sysadm and dratenex_sysadm_3_0 are separate public types. Because they are Public, code
''' in other assemblies may declare handlers of either type, and making them Friend would break such
''' code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dratenex_sysadm_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As dratenex_sysadm_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clone_dashboardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clone_dashboardCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_close_old_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_close_old_eventsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_code_performance_deviationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_code_performance_deviationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_collector_get_machine_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_collector_get_machine_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_compiled_ws_versionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_compiled_ws_versionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_complementary_create_card_history_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_complementary_create_card_history_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_convert_from_stoptime_to_runtimeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_convert_from_stoptime_to_runtimeCompletedEventArgs)

''' <summary>
''' copy_checklist has two suffixed counterparts below, "_16_1_75" and "_23_4_0". The three
''' delegates cannot be used in place of one another, even though each takes an Object and a
''' matching args object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_checklistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_checklist_16_1_75CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_checklist_16_1_75CompletedEventArgs)

''' <summary>
''' When a caller switches among the three copy_checklist operations, the handler's declared e type
''' must switch with it. Otherwise AddressOf has to convert between unrelated args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_checklist_23_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_checklist_23_4_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_FENBENIX_material_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_FENBENIX_material_reportingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_FENBENIX_object_material_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_FENBENIX_object_material_reportingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_SF133_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_SF133_recordsCompletedEventArgs)

''' <summary>
''' create_SF133_records and its "_16_1_52" variant complete through different delegates. A caller
''' that starts both must wire both to see both results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_SF133_records_16_1_52CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_SF133_records_16_1_52CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_SF208_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_SF208_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_SF210_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_SF210_pallet_flagCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_SF247_trace_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_SF247_trace_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_additional_SF90_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_additional_SF90_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_alarm_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_alarm_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_auto_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_auto_stopreasonsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_bundle_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_bundle_headerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_bundle_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_bundle_lineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_cancel_records_for_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_cancel_records_for_p_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_card_history_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_card_history_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_certificateCompletedEventArgs)

''' <summary>
''' create_certificate and create_certificate_16_1_30 follow the same one-delegate-per-operation
''' rule. Each args class is named by appending CompletedEventArgs to the operation name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_certificate_16_1_30CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_certificate_16_1_30CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklistCompletedEventArgs)

''' <summary>
''' create_checklist_16_1_75 shares its numeric suffix with copy_checklist_16_1_75 above, but they
''' remain unrelated types. A shared suffix creates no link between delegate types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_16_1_75CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_16_1_75CompletedEventArgs)

''' <summary>
''' Both create_dashboard_links operations carry a numeric suffix, and no unsuffixed
''' create_dashboard_links delegate is declared here. Wiring code must always name one of the two
''' suffixed forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_dashboard_links_16_1_35CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_dashboard_links_16_1_35CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_dashboard_links_20_0_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_dashboard_links_20_0_2CompletedEventArgs)

''' <summary>
''' create_detail_planning and its variants ending in "_16_1_103" and "_16_1_77" are three distinct
''' operations. Each completion reaches only the handlers attached through its own delegate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_detail_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_detail_planning_16_1_103CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planning_16_1_103CompletedEventArgs)

''' <summary>
''' The "_16_1_77" variant is declared after "_16_1_103" because names sort here as text, not by
''' their numeric parts. Their order in this list has no effect at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_detail_planning_16_1_77CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planning_16_1_77CompletedEventArgs)

''' <summary>
''' create_detail_planning_bundle also follows the create_detail_planning naming pattern, but its
''' own args class carries whatever that operation returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_detail_planning_bundleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planning_bundleCompletedEventArgs)
