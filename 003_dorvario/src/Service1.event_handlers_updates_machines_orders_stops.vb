''' <summary>
''' Defines completion-callback delegate types for a set of web service update operations, one type
''' per operation. Each takes the raising object as sender and that operation's own
''' CompletedEventArgs type as e. The names follow a fixed pattern: the operation
''' fensavo_update_stop_note_3_0 yields fensavo_update_stop_note_3_0CompletedEventHandler, paired
''' with fensavo_update_stop_note_3_0CompletedEventArgs, and every declaration here keeps that
''' pairing. All are Subs, so whatever a finished call reports reaches the handler only through e,
''' and nothing flows back to the raiser. The types share no state, and none converts to another,
''' even where two names differ only by a trailing suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_internal_activity_values_21_8_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_values_21_8_0CompletedEventArgs)

''' <summary>
''' Under Visual Basic's relaxed delegate conversion, a routine declared with e As Object still
''' binds to this type through AddressOf. That lets one routine serve this event and others, at the
''' cost of casting e itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_internal_activity_work_order_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_work_order_infoCompletedEventArgs)

''' <summary>
''' A parameterless Sub is also a valid target here, because relaxed conversion lets AddressOf drop
''' both arguments when the handler uses neither of them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_belleren_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_belleren_statisticsCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_larm_code_16_1_36CompletedEventHandler below share a prefix but are
''' unrelated delegate types. An event declared as one cannot be given an instance of the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_larm_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_larm_codeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_larm_code_16_1_36CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_larm_code_16_1_36CompletedEventArgs)

''' <summary>
''' Instances are multicast. With handlers A then B attached, raising runs A then B in attach order.
''' If A throws, B is skipped and the exception propagates to the code that invoked the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_last_checked_sys_messagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_last_checked_sys_messagesCompletedEventArgs)

''' <summary>
''' Because sender is typed Object, a handler that needs the raising object must cast it. TryCast
''' returns Nothing instead of throwing when sender is some other type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_calendarCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_calendarCompletedEventArgs)

''' <summary>
''' This type is separate from fensavo_update_machine_calendarCompletedEventHandler above. Code that
''' reacts to both calendar operations needs either two handlers or one routine taking e As Object
''' that checks the type of e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_calendar_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_calendar_3_0_SCompletedEventArgs)

''' <summary>
''' RemoveHandler detaches only a delegate equal to the one attached, meaning the same method on the
''' same target. Two identical inline lambdas are different delegates, so keep a lambda in a
''' variable if it must be removed later.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_cat_zoneCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_cat_zoneCompletedEventArgs)

''' <summary>
''' A Function with this parameter list can be bound as well. Relaxed conversion discards its return
''' value on every invocation, because this delegate is a Sub.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEventArgs)

''' <summary>
''' This type is distinct from
''' fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEventHandler just
''' above. Replacing one name with the other in an event or variable declaration changes which args
''' type handlers receive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121CompletedEventArgs)

''' <summary>
''' The type is Public, so code outside this assembly can declare variables and handlers of it.
''' Renaming it or changing its parameter list breaks those declarations at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_noteCompletedEventArgs)

''' <summary>
''' The name differs from fensavo_update_machine_noteCompletedEventHandler by more than a suffix. It
''' is a separate operation's callback with its own args type, not an alias of the machine note
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_note_updated_16_1_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_note_updated_16_1_105CompletedEventArgs)

''' <summary>
''' Calling Invoke on a variable of this type that holds Nothing throws NullReferenceException.
''' RaiseEvent on an event with no handlers does nothing, so direct invocation needs a Nothing check
''' or the ?.Invoke form.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_priorityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_priorityCompletedEventArgs)

''' <summary>
''' This is one of three machine priority delegates, and each is its own type. One routine covering
''' all three must take e As Object and branch with TypeOf e Is on the concrete args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_priority_2_4_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_priority_2_4_ICompletedEventArgs)

''' <summary>
''' A handler runs on whichever thread invokes the delegate. The delegate type does no marshalling,
''' so a handler that touches UI controls has to check the current thread itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_priority_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_priority_3_0_SCompletedEventArgs)

''' <summary>
''' This type and the two part_type_property_with_timestamp delegates that follow carry different
''' args types. They cannot share a handler whose e is typed to only one of those args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEventArgs)

''' <summary>
''' To keep one failing handler from stopping the others, walk GetInvocationList, which returns the
''' attached handlers in attach order, and invoke each inside its own Try block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_setting_part_type_property_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_setting_part_type_property_with_timestampCompletedEventArgs)

''' <summary>
''' This type is separate from
''' fensavo_update_machine_setting_part_type_property_with_timestampCompletedEventHandler above. An
''' instance of either cannot be stored in a variable declared as the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121CompletedEventArgs)

''' <summary>
''' The four machine settings delegates from here down are distinct types, each paired only with its
''' own args class. An event declared with one of them accepts only handlers convertible to that
''' exact type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_settings_20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_settings_20_0_21CompletedEventArgs)

''' <summary>
''' An Async Sub lambda can be attached here. The raiser resumes at the lambda's first Await, so
''' exceptions thrown after that point never reach the raiser's Try block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_settings_21_9_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_settings_21_9_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_settings_2_4_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_settings_2_4_ECompletedEventArgs)

''' <summary>
''' With a WithEvents field whose class exposes an event of this type, a Handles clause can wire the
''' handler. Its parameters must still be compatible with (sender As Object, e As
''' fensavo_update_machine_settings_3_0_SCompletedEventArgs).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_settings_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_settings_3_0_SCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_machine_to_stop_timeCompletedEventHandler below differ only in
''' their args type. A shared routine can tell them apart with TypeOf e Is
''' fensavo_update_machine_to_run_timeCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_to_run_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_to_run_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machine_to_stop_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_to_stop_timeCompletedEventArgs)

''' <summary>
''' An attached handler keeps its target object reachable for as long as the event source holds the
''' delegate. Detach handlers of long-lived sources when the target is discarded.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_machines_with_stopreasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machines_with_stopreasonCompletedEventArgs)

''' <summary>
''' Two delegates of this type are equal only when they point to the same method on the same target.
''' That equality is what RemoveHandler relies on when it searches the invocation list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_manual_machine_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_manual_machine_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_material_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_material_reportingsCompletedEventArgs)

''' <summary>
''' Combining handlers of this type with Delegate.Combine returns a new instance and leaves both
''' inputs unchanged. The result must be stored back for the added handler to run.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_message_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_message_typeCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_most_recently_generated_3_0_RCompletedEventHandler below are
''' separate types with separate args classes, even though their names differ only by suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_most_recently_generated_20_0_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_most_recently_generated_20_0_23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_most_recently_generated_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_most_recently_generated_3_0_RCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_next_report_run_20_0_23CompletedEventHandler below are not
''' interchangeable. Each event accepts only handlers convertible to its own type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_next_report_runCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_next_report_runCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_next_report_run_20_0_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_next_report_run_20_0_23CompletedEventArgs)

''' <summary>
''' This type and fensavo_update_occurred_event_statusCompletedEventHandler below belong to
''' different operations. A handler written against one args type gets none of the other's members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_occurred_eventCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_occurred_eventCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_occurred_event_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_occurred_event_statusCompletedEventArgs)

''' <summary>
''' This type is distinct from fensavo_update_stop_note_3_0_NCompletedEventHandler further down,
''' despite the shared stop_note_3_0_N ending. The name here carries the extra ongoing_ segment, and
''' the args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_ongoing_stop_note_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_ongoing_stop_note_3_0_NCompletedEventArgs)

''' <summary>
''' The op_texts and operation_texts names below are two separate types. Swapping one name for the
''' other in a declaration changes which completion args the handler is given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_op_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_op_textsCompletedEventArgs)

''' <summary>
''' A handler attached through AddressOf with Option Strict On still compiles when its parameters
''' are wider than those declared here, because the widening is checked at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_opc_local_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_opc_local_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_operation_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_operation_textsCompletedEventArgs)

''' <summary>
''' Since the delegate is a Sub, a handler cannot return a status to the raiser. Anything it must
''' report back has to go through shared state or objects reachable from sender or e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_order_with_new_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_order_with_new_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_orders_from_external_source_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_orders_from_external_source_statusCompletedEventArgs)

''' <summary>
''' A lambda with inferred parameters, such as Sub(s, e) ..., takes its types from this declaration
''' when assigned to a variable or event of this type. Inside it, e is
''' fensavo_update_overview_character_sizeCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_overview_character_sizeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_overview_character_sizeCompletedEventArgs)

''' <summary>
''' The name, including its suffix, stands as written. Its only link to the args type is the shared
''' prefix before CompletedEventHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_ow_after_wo_start_SF180CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_ow_after_wo_start_SF180CompletedEventArgs)

''' <summary>
''' This type and fensavo_update_pallet_flag_2_5_BCompletedEventHandler below are the two
''' pallet_flag variants, and each has its own args type. An event typed as one rejects instances of
''' the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flagCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flag_2_5_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flag_2_5_BCompletedEventArgs)

''' <summary>
''' This type and the _16_1_102 variant below are separate types. Code handling both
''' reporting-status callbacks needs either two handlers or one taking e As Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flag_erp_reportings_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flag_erp_reportings_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEventArgs)

''' <summary>
''' The added wms segment makes this the callback of another operation, not an alias of the
''' pallet_flag_erp_reportings_status delegates above it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flag_erp_wms_reportings_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flag_erp_wms_reportings_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pallet_flag_history_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pallet_flag_history_noteCompletedEventArgs)

''' <summary>
''' This type and the _16_1_121 variant below form one of three such pairs in this file. In each
''' pair the two names are distinct types with their own args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_part_setting_part_property_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_setting_part_property_with_timestampCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_part_setting_part_property_with_timestamp_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_setting_part_property_with_timestamp_16_1_121CompletedEventArgs)

''' <summary>
''' This type and
''' fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEventHandler share
''' no type relation. The part view and machine view names belong to different operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_part_setting_part_type_property_from_part_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_setting_part_type_property_from_part_viewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_part_setting_part_type_property_from_part_view_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_setting_part_type_property_from_part_view_16_1_121CompletedEventArgs)

''' <summary>
''' Exceptions thrown by a handler are not caught by the delegate. They surface in whatever code
''' invoked it, so a handler that must not disturb the raiser needs its own Try block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_part_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_typeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_performance_deviation_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_performance_deviation_groupCompletedEventArgs)

''' <summary>
''' When a handler is also needed outside an event, for example in a test, it can be called directly
''' with any Object as sender and a fensavo_update_fenbenix_overview_inclusionCompletedEventArgs
''' instance as e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_fenbenix_overview_inclusionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_fenbenix_overview_inclusionCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_pickinglist_status_fensavoCompletedEventHandler below are two
''' separate operations' callbacks. The error-text and status results arrive through different args
''' types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pickinglist_error_text_fensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pickinglist_error_text_fensavoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pickinglist_status_fensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pickinglist_status_fensavoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_pivot_plus_pivot_graph_overview_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pivot_plus_pivot_graph_overview_layoutCompletedEventArgs)

''' <summary>
''' Like every type here, this delegate is declared with ByVal parameters. Reassigning sender or e
''' inside the handler never changes what the raiser or later handlers receive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_man_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_man_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_speed_at_wo_startCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_speed_at_wo_startCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_planned_work_order_16_1_44CompletedEventHandler below are distinct
''' types. The planned work order, materials and on_company/on_machine delegates that follow are
''' separate again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_order_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_order_16_1_44CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_order_materialsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_order_materialsCompletedEventArgs)

''' <summary>
''' The on_card_no delegate is its own type, not a variant of
''' fensavo_update_planned_work_order_materialsCompletedEventHandler just above. Each one binds only
''' to handlers compatible with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_order_materials_on_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_order_materials_on_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_orders_on_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_orders_on_companyCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_planned_work_orders_on_companyCompletedEventHandler above have
''' identical parameter shapes apart from e. That difference alone keeps them from being assignable
''' to each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_planned_work_orders_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_planned_work_orders_on_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_prepare_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_prepare_statusCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_prepare_statusCompletedEventHandler above are separate types. A
''' single routine handling both must accept e As Object and cast e to the args type it expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_prepare_status_16_1_98CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_prepare_status_16_1_98CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_process_valuesCompletedEventArgs)

''' <summary>
''' Delegate instances are immutable. Adding or removing a handler of this type produces a new
''' invocation list, so a copy taken before the change keeps the old set of handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_propertyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_quantity_on_bundle_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_quantity_on_bundle_lineCompletedEventArgs)

''' <summary>
''' The three quantity_transactions delegates from here down, ending erp24, erp25 and erp_3_0, are
''' three distinct types, each paired with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_quantity_transactions_erp24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_quantity_transactions_erp24CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_quantity_transactions_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_quantity_transactions_erp25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_quantity_transactions_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_quantity_transactions_erp_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_recipesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_recipesCompletedEventArgs)

''' <summary>
''' A handler may ignore sender entirely. Relaxed conversion does not allow dropping only one
''' parameter, though, so a handler either declares both or neither.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_remaining_batch_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_remaining_batch_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_report_layoutCompletedEventArgs)

''' <summary>
''' This type and the _16_1_122 and _16_1_95 variants below are three separate report settings
''' callbacks. None can stand in for another in a declaration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_report_settings_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_report_settings_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_report_settings_data_16_1_122CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_report_settings_data_16_1_122CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_report_settings_data_16_1_95CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_report_settings_data_16_1_95CompletedEventArgs)

''' <summary>
''' Because invocation is synchronous, the raiser waits until every attached handler of this type
''' has returned. A slow handler therefore delays the code that raised the completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_run_succeededCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_run_succeededCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_order_quality_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_order_quality_scheduleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_orders_with_Monitor_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_orders_with_Monitor_infoCompletedEventArgs)

''' <summary>
''' The four running_transactions delegates from here down, ending erp23, erp24, erp25 and erp_3_0,
''' are distinct types with matching shapes but different args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_transactions_erp23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_transactions_erp23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_transactions_erp24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_transactions_erp24CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_transactions_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_transactions_erp25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_transactions_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_transactions_erp_3_0CompletedEventArgs)

''' <summary>
''' This type and fensavo_update_running_work_order_planned_quantityCompletedEventHandler below are
''' separate. Bundle quantity and planned quantity completions reach handlers through different args
''' types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_work_order_in_bundle_quantityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_work_order_in_bundle_quantityCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_running_work_order_planned_quantityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_running_work_order_planned_quantityCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_scrap_note_3_0_SCompletedEventHandler below are separate types, so
''' an event declared with one cannot take a handler instance built as the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_scrap_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_scrap_noteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_scrap_note_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_scrap_note_3_0_SCompletedEventArgs)

''' <summary>
''' The email and sms alarm delegates from here down are three separate types. A routine reused for
''' all three has to take e As Object and test which args type arrived.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sent_email_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sent_email_alarmCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sent_email_alarm_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sent_email_alarm_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sent_sms_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sent_sms_alarmCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_setting_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_setting_property_groupCompletedEventArgs)

''' <summary>
''' AddHandler with the same method twice attaches it twice, so it runs twice per raise. One
''' RemoveHandler removes only the last matching entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_setup_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_setup_noteCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_setup_time_now_3_0_SCompletedEventHandler below are separate types
''' with separate args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_setup_time_nowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_setup_time_nowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_setup_time_now_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_setup_time_now_3_0_SCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_sf90_rowCompletedEventHandler below differ by name beyond a suffix,
''' and their args types differ. Their handlers are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sf90_box_rowsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sf90_box_rowsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sf90_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sf90_rowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_shift_overhand_commentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_overhand_commentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_shift_overhand_schedule_last_and_next_runCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_overhand_schedule_last_and_next_runCompletedEventArgs)

''' <summary>
''' The shift_overhand_signature delegates from here down, one without a suffix and two with, are
''' three distinct types. Each event accepts only its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_shift_overhand_signatureCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_overhand_signatureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_shift_overhand_signature_20_0_18CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_overhand_signature_20_0_18CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_shift_overhand_signature_21_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_overhand_signature_21_2_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_show_short_stops_etouch_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_show_short_stops_etouch_settingCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_special_function2_3_0_SCompletedEventHandler below are separate
''' types, and neither converts to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_special_function2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_special_function2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_special_function2_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_special_function2_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_specific_assembly_instructionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_specific_assembly_instructionCompletedEventArgs)

''' <summary>
''' This type and fensavo_update_sql_queueCompletedEventHandler below belong to different
''' operations. The overview and queue completions arrive through different args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sql_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sql_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sql_queueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sql_queueCompletedEventArgs)

''' <summary>
''' The four stop_and_stop_note delegates from here down are distinct types, including the _3_0_S
''' and _3_0_S_2 pair. Attaching a handler built as one of them to another's event does not compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_and_stop_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_and_stop_noteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_and_stop_note_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_and_stop_note_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_and_stop_note_3_0_S_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_and_stop_note_3_0_S_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_and_stop_note_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_and_stop_note_on_machineCompletedEventArgs)

''' <summary>
''' The six stop_note delegates from here down are all separate types, and each binds only to
''' handlers compatible with its own args class. A shared routine has to take e As Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_noteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_note_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_note_2_6CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_note_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_note_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_note_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_note_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_note_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_note_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_note_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_note_3_0_SCompletedEventArgs)

''' <summary>
''' The three stop_reason_3_0 delegates from here down are distinct types, with
''' fensavo_update_stop_reason_eTouchCompletedEventHandler separate again after them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_3_0_SCompletedEventArgs)

''' <summary>
''' This is the last type in the set and follows the same pattern as the others. Its args type,
''' fensavo_update_stop_reason_eTouchCompletedEventArgs, is the only route for the finished call's
''' outcome to reach a handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_eTouchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_eTouchCompletedEventArgs)
