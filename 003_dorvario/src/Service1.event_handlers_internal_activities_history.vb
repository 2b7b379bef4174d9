' Declares public delegate types, one for each fensavo_get operation name, and each is a Sub that
' takes the raising object as sender and an operation-specific CompletedEventArgs object as e. The
' types hold no state and call nothing themselves. They only fix the signature that a handler
' attached through AddHandler or a Handles clause must match. The declarations sit outside any
' Namespace block, so they belong to the project's root namespace. Option Strict Off and Option
' Explicit On govern only code in this file, and handler methods follow the settings of their own
' files.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The GeneratedCodeAttribute only records the tool name wsdl as metadata, and changing or removing
''' it alters no run-time behavior. Invoking a delegate of this type calls every bound method in the
''' order the methods were combined.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_file_from_dbCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_from_dbCompletedEventArgs)

''' <summary>
''' As a Sub delegate it returns nothing, so when several handlers are combined the raiser gets no
''' result from any of them. Anything a handler passes on has to travel through shared objects, such
''' as members of sender or e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_file_hash_for_imagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_hash_for_imagesCompletedEventArgs)

''' <summary>
''' This type differs from the images delegate above only in the type of e. Delegate.Combine throws
''' ArgumentException when its two delegates are of different types, so a handler list built for one
''' of these two cannot be merged with a list for the other, even when the same method sits in both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_file_hash_for_synched_filesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_hash_for_synched_filesCompletedEventArgs)

''' <summary>
''' If a handler on this delegate throws, the exception leaves the Invoke call and the handlers
''' combined after it do not run. Calling each entry from GetInvocationList separately lets one
''' failure leave the rest running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_files_by_list_of_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_files_by_list_of_record_noCompletedEventArgs)

''' <summary>
''' This is the first of five types sharing the fensavo_get_finished_orders_machine prefix: this one
''' and the _24_1_0, _2_6_A, _3_0_A and _3_0_B types that follow. Each fixes a different e type, so
''' a subscriber must use the one whose args class matches the event it attaches to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_orders_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_orders_machineCompletedEventArgs)

''' <summary>
''' This type and the other suffixed fensavo_get_finished_orders_machine delegates are separate
''' types, even where their parameters look alike. An instance of one cannot be assigned to a
''' variable of another. A method with fitting parameters can still be bound to any of them through
''' AddressOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_orders_machine_24_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_orders_machine_24_1_0CompletedEventArgs)

''' <summary>
''' Relaxed delegate conversion lets a handler Sub with no parameters at all be bound here through
''' AddressOf. Such a handler runs on every invocation but cannot read sender or e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_orders_machine_2_6_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_orders_machine_2_6_ACompletedEventArgs)

''' <summary>
''' This type and the _3_0_B one below differ only in the final letter of their names and of their e
''' classes. Choosing the wrong letter changes which args class the handler receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_orders_machine_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_orders_machine_3_0_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_orders_machine_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_orders_machine_3_0_BCompletedEventArgs)

''' <summary>
''' Although it shares the words finished and orders, this type has no relation to the
''' finished_orders_machine family. Delegate types never inherit from one another, and each derives
''' directly from MulticastDelegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_finished_work_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_finished_work_ordersCompletedEventArgs)

''' <summary>
''' A handler here receives sender typed only as Object. Reading members of the raiser needs
''' DirectCast or TryCast to its real class, or late binding where Option Strict is Off in the
''' handler's file, which throws MissingMemberException at run time if the member is absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_forced_stopCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_forced_stopCompletedEventArgs)

''' <summary>
''' The name keeps its upper-case SF17 ending as written. VB identifiers ignore case, so a reference
''' spelled with sf17 resolves to this same type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_formula_explanation_SF17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_formula_explanation_SF17CompletedEventArgs)


''' <summary>
''' function_codes and function_codes_and_stop_codes are two independent types. A handler attached
''' to the event of the longer name does not also receive events of the shorter one, and the reverse
''' holds too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_function_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_function_codesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_function_codes_and_stop_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_function_codes_and_stop_codesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_function_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_function_settingsCompletedEventArgs)

''' <summary>
''' A handler written as a lambda, such as Sub(s, ev) passed to AddHandler, gets both parameter
''' types inferred from this delegate, with ev typed as the matching args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_function_settings_by_system_function_and_usernameCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_function_settings_by_system_function_and_usernameCompletedEventArgs)

''' <summary>
''' Declarations follow the ordinal, case-sensitive character order of their names. function_ sorts
''' before functions because the underscore's code is below that of s. Further down, _16_1_122 sorts
''' before _16_1_52, and latest_KPI comes before latest_batch because upper-case K precedes
''' lower-case b.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_functionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_functionsCompletedEventArgs)

''' <summary>
''' This heads five types with the generic_stop_reasons prefix: the plain one and the _2_3, _2_5,
''' _2_6 and _ds forms, each with its own e class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_generic_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_generic_stop_reasonsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_generic_stop_reasons_2_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_generic_stop_reasons_2_3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_generic_stop_reasons_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_generic_stop_reasons_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_generic_stop_reasons_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_generic_stop_reasons_2_6CompletedEventArgs)

''' <summary>
''' e is passed ByVal, so a handler that assigns a new object to e changes only its own copy of the
''' reference. The raiser and later handlers still see the original object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_generic_stop_reasons_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_generic_stop_reasons_dsCompletedEventArgs)

''' <summary>
''' This heads five good_qty types: the plain one, _2_6_I, _on_pallet_flag, _transactions and
''' _transactions_16_1_44. The names nest, but the types do not, and no type here is a subtype of
''' another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_good_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_good_qtyCompletedEventArgs)

''' <summary>
''' The _2_6_I variant has its own args class. Code that reads a result from e must use that class,
''' not the unsuffixed fensavo_get_good_qty one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_good_qty_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_good_qty_2_6_ICompletedEventArgs)

''' <summary>
''' A handler bound to an instance method keeps that instance reachable for as long as the delegate
''' is held. A subscriber that should be released needs RemoveHandler with AddressOf on the same
''' object and method.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_good_qty_on_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_good_qty_on_pallet_flagCompletedEventArgs)

''' <summary>
''' RemoveHandler finds a match only when target and method are equal. A lambda written out again at
''' removal time is a new delegate, so the original handler stays attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_good_qty_transactionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_good_qty_transactionsCompletedEventArgs)

''' <summary>
''' Only the _16_1_44 suffix separates this from the plain fensavo_get_good_qty_transactions
''' delegate above it. Subscribing to the wrong one gives no compile error and the handler simply
''' never runs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_good_qty_transactions_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_good_qty_transactions_16_1_44CompletedEventArgs)




''' <summary>
''' Three graphical history types follow: the plain one, _for_machines and _interval. They share
''' only a prefix, and an event of one type never calls handlers attached to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_graphical_history_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_graphical_history_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_graphical_history_data_for_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_graphical_history_data_for_machinesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_graphical_history_data_intervalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_graphical_history_data_intervalCompletedEventArgs)

''' <summary>
''' This type differs from fensavo_get_input_group_settings_with_value further down only by the
''' historical_ prefix, and the name ordering places the two far apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_input_group_settings_with_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_input_group_settings_with_valueCompletedEventArgs)

''' <summary>
''' This heads five historical process values types: the plain one, _16_1_122, _16_1_52, _3_0 and
''' _3_0_T.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_process_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_process_values_16_1_122CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_process_values_16_1_122CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_process_values_16_1_52CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_process_values_16_1_52CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_process_values_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_process_values_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_process_values_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_process_values_3_0_TCompletedEventArgs)

''' <summary>
''' Seven types share the historical_production_settings prefix: _machine, _machine_machine,
''' _machine_machine_for_specific_setting, _part, _tool, _tool_for_specific_setting and
''' _tool_machine. The doubled machine_machine is part of the name and must be spelled that way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_machine_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_machine_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_partCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_toolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_production_settings_tool_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_production_settings_tool_machineCompletedEventArgs)

''' <summary>
''' Raising an event of this type with RaiseEvent when no handler is attached does nothing. Calling
''' Invoke on a delegate variable that is Nothing throws NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_historical_shift_start_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_historical_shift_start_by_machineCompletedEventArgs)

''' <summary>
''' When called through Invoke or RaiseEvent, handlers run one after another on the calling thread,
''' so a slow handler delays every handler combined after it as well as the raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_host_alive_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_host_alive_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_improvementsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_improvementsCompletedEventArgs)

''' <summary>
''' erp23 and erp25 differ by a single digit, in the type name and in its e class. A handler whose e
''' is declared as Object, or that omits its parameters, binds to either one without a compile
''' error. The only check left is then the event named in AddHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_indir_transactions_erp23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_indir_transactions_erp23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_indir_transactions_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_indir_transactions_erp25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_input_group_settings_with_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_input_group_settings_with_valueCompletedEventArgs)

''' <summary>
''' This starts a run of 55 consecutive types whose names begin with fensavo_get_internal_activit,
''' running from internal_activities to internal_activity_values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activitiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activities_in_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activities_in_batchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_id_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_id_card_noCompletedEventArgs)

''' <summary>
''' Five action_list types (the plain one, _15_2_165, _16_1_35, _16_1_87 and _3_0_B) are followed by
''' three _by_machine types, three _checklist types and _record_no. All twelve are distinct types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_15_2_165CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_15_2_165CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_16_1_35CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_16_1_35CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_16_1_87CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_16_1_87CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_3_0_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_by_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_by_machine_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_by_machine_15_2_161CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_by_machine_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_by_machine_3_0_TCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_checklistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_checklist_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_checklist_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_checklist_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_checklist_statusCompletedEventArgs)

''' <summary>
''' Together with fensavo_get_internal_activity_by_record_no and
''' fensavo_get_internal_activity_record_no below, this makes three record_no names for three
''' unrelated types. A handler for one never sees events of the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_action_list_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_action_list_record_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_actionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_actionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_by_record_noCompletedEventArgs)

''' <summary>
''' There are three checklist_action_id types: the plain one, _16_1_66 and _23_1_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_checklist_action_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_checklist_action_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_checklist_standard_entered_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_checklist_standard_entered_valueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_checklists_in_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_checklists_in_batchCompletedEventArgs)

''' <summary>
''' There are four events types: the plain one, _active, _active_16_1_15 and _active_16_1_57.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_eventsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_events_activeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_events_activeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_events_active_16_1_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_events_active_16_1_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_events_active_16_1_57CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_events_active_16_1_57CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_files_for_adminCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_files_for_adminCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEventArgs)

''' <summary>
''' Nine follow_up types form three parallel triples, checklist, checklist_summary and summary, each
''' with a plain, a _16_1_23 and a _23_1_0 member. The same suffix on two stems still names two
''' unrelated types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklist_16_1_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklist_16_1_23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklist_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklist_23_1_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklist_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklist_summaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_summaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_summary_16_1_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_summary_16_1_23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_follow_up_summary_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_follow_up_summary_23_1_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_groupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_historyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_performed_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_performed_checklistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_record_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_schedulesCompletedEventArgs)

''' <summary>
''' schema_head, schema_lines and schema_lines_schema_id are three separate types. The last one
''' repeats schema in its name and must be spelled that way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_schema_headCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_schema_headCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_schema_linesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_schema_linesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_schema_lines_schema_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_schema_lines_schema_idCompletedEventArgs)

''' <summary>
''' selection and selection_buffered are separate types with separate e classes. A handler written
''' for one cannot read the other's args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_selectionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_selection_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_selection_bufferedCompletedEventArgs)

''' <summary>
''' The names sf0 and sf0_16_1_10 keep lower-case sf and the digit 0 as written. Because identifiers
''' ignore case, SF0 in code names the same types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_sf0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_sf0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_sf0_16_1_10CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_sf0_16_1_10CompletedEventArgs)

''' <summary>
''' type and types differ by one letter, and type_function and type_user fall between them in the
''' ordering. Picking the wrong one of these four gives a handler a different e class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_typeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_type_functionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_type_functionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_type_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_type_userCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_typesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_internal_activity_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_label_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_label_typesCompletedEventArgs)

''' <summary>
''' There are five language_translation types: the plain one, _15_2_96, _2_4_H, _2_6_C and _3_0.
''' fensavo_get_languages after them has a separate stem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_language_translationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_language_translationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_language_translation_15_2_96CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_language_translation_15_2_96CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_language_translation_2_4_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_language_translation_2_4_HCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_language_translation_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_language_translation_2_6_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_language_translation_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_language_translation_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_languagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_languagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_last_checked_sys_messagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_last_checked_sys_messagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_last_cycle_intervalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_last_cycle_intervalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_last_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_last_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_last_order_with_tool_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_last_order_with_tool_on_machineCompletedEventArgs)

''' <summary>
''' The mixed-case ID in this name is kept as written. Since VB ignores case in identifiers, a
''' second declaration differing only in case would clash with this one as a duplicate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_last_pallet_flag_ID_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_last_pallet_flag_ID_by_card_noCompletedEventArgs)

''' <summary>
''' latest_KPI_date and latest_KPI_date_2_6_B are two types, and each carries its own e class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_latest_KPI_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_latest_KPI_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_latest_KPI_date_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_latest_KPI_date_2_6_BCompletedEventArgs)

''' <summary>
''' When the raising object is held in a WithEvents field, a handler method for this type can use a
''' Handles clause instead of AddHandler. That binding then follows whatever object the field holds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_latest_batch_no_for_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_latest_batch_no_for_work_orderCompletedEventArgs)
