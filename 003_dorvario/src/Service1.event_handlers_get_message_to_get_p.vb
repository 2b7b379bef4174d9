' Declares, in the root namespace, one event-handler delegate type for each web service operation
' in the range from get_message_group_users_with_use_email to get_p_order_and_start_time. Each
' type is named after its operation followed by CompletedEventHandler. Each is a Sub that takes
' the raising object as sender and, as e, an instance of the arguments class of the same name
' ending in CompletedEventArgs, so anything a handler learns about the finished call reaches it
' through e. The types hold no state and require no call order; they only fix which handler
' signatures can be attached. Option Strict Off permits late binding and implicit narrowing in
' this file, though these declarations use neither.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    ''' <summary>
    ''' Namespace Global puts these types at the root whatever the project's root namespace is, so
    ''' callers name them without a prefix. The GeneratedCode attribute records a tool name and
    ''' version string; it changes no runtime behaviour, but analysis tools commonly skip members
    ''' that carry it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_message_group_users_with_use_emailCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_message_group_users_with_use_emailCompletedEventArgs)

    ''' <summary>
    ''' A handler need not repeat the parameters: relaxed delegate conversion lets AddHandler bind a
    ''' Sub with no parameters at all, such as Sub OnTypesDone(), when the handler uses neither
    ''' sender nor e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_message_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_message_typesCompletedEventArgs)

    ''' <summary>
    ''' Parameters may also be widened when binding, so one Sub Handle(sender As Object, e As
    ''' Object) can be attached to this and to any other delegate here; it then has to test e's
    ''' runtime type itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_messagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_messagesCompletedEventArgs)

    ''' <summary>
    ''' e is passed ByVal. If the arguments class is a reference type, a handler that reassigns e
    ''' changes only its own copy, while changes to the object's members are visible to every
    ''' handler invoked after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_module_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_module_settingsCompletedEventArgs)

    ''' <summary>
    ''' When several handlers are attached, they run one after another in the order they were added.
    ''' If one throws, the handlers after it are not called for that invocation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_batchCompletedEventArgs)

    ''' <summary>
    ''' RaiseEvent on an event of this type does nothing when no handler is attached, so attaching a
    ''' handler is optional; the outcome of the call then simply goes unobserved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_customer_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_customer_infoCompletedEventArgs)

    ''' <summary>
    ''' As a Sub, the delegate returns nothing to its invoker. A handler can pass data back only
    ''' through writable members of e, if it has any, or through state it reaches on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_data_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_data_testCompletedEventArgs)

    ''' <summary>
    ''' sender is typed Object, so any object can arrive there. To use members of the raiser,
    ''' convert it with TryCast and check the result for Nothing first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_delivery_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_delivery_infoCompletedEventArgs)

    ''' <summary>
    ''' Each delegate is its own type even where two signatures look alike, and non-generic
    ''' delegates have no variance. An instance of one therefore cannot be stored in a variable of
    ''' another; wrap it, as in New OtherHandler(AddressOf existing.Invoke).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_departmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_departmentCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler finds the entry to drop by comparing target object and method. Detaching works
    ''' with AddressOf on the same method of the same instance, but not with a second lambda written
    ''' separately, because that lambda is a different method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_part_by_stop_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_part_by_stop_codeCompletedEventArgs)

    ''' <summary>
    ''' While a handler is attached, the event source holds a reference to the handler's target
    ''' object and so keeps that object alive. Detach once the subscriber is finished with it, for
    ''' example when a form closes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_recalc_factorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_recalc_factorCompletedEventArgs)

    ''' <summary>
    ''' A lambda may leave its parameter types out, as in AddHandler source.SomeEvent, Sub(s, ev)
    ''' ..., and they are taken from this signature, so ev is typed
    ''' fensavo_get_monitor_recalc_unitCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_recalc_unitCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_recalc_unitCompletedEventArgs)

    ''' <summary>
    ''' The delegate does not fix a thread: the handler runs on whichever thread invokes it. Code
    ''' that touches user-interface controls should check whether it is on the UI thread and marshal
    ''' the call if it is not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_report_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_report_historyCompletedEventArgs)

    ''' <summary>
    ''' An Async Sub lambda attached here returns control to the invoker at its first Await. An
    ''' exception thrown after that point never reaches the invoker; it is rethrown on the
    ''' synchronization context instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_scrap_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_scrap_codesCompletedEventArgs)

    ''' <summary>
    ''' To run every attached handler even when one fails, call GetInvocationList on the backing
    ''' delegate, cast each entry to this type and invoke each one inside its own Try block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_warehouse_locationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_warehouse_locationsCompletedEventArgs)

    ''' <summary>
    ''' A variable of this type that holds Nothing throws NullReferenceException when invoked
    ''' directly. Writing handler?.Invoke(sender, e) skips the call instead, which matters when the
    ''' delegate is kept in a field rather than raised through an event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_monitor_work_order_info_from_work_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_monitor_work_order_info_from_work_order_noCompletedEventArgs)


    ''' <summary>
    ''' The names continue in ordinal character order after the blank line. The language does not
    ''' depend on this order, but keeping it makes any one handler type quick to find.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_all_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_all_machinesCompletedEventArgs)

    ''' <summary>
    ''' The numeric suffix is part of the identifier, not a parameter. This is a separate type from
    ''' the unsuffixed all_machines delegate, with its own arguments class, so a handler must
    ''' declare e as that exact class, or as Object, to match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_all_machines_16_1_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_all_machines_16_1_105CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_machineCompletedEventArgs)

    ''' <summary>
    ''' Three suffixed machine-report variants follow the unsuffixed one. Each pairs only with its
    ''' own arguments class, so check the exact name when wiring a handler for a particular variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_machine_15_2_126CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_machine_15_2_126CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_machine_16_1_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_machine_16_1_15CompletedEventArgs)

    ''' <summary>
    ''' _16_1_1 sorts after _16_1_15 because the first characters that differ are '5' and 'C', and
    ''' '5' (0x35) comes before 'C' (0x43). The listing follows character order, not numeric order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_mtbf_production_report_machine_16_1_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mtbf_production_report_machine_16_1_1CompletedEventArgs)

    ''' <summary>
    ''' Handles-clause wiring works too: declare the raiser WithEvents and write Sub X(sender As
    ''' Object, e As fensavo_get_multitable_process_valuesCompletedEventArgs) Handles obj.EventName,
    ''' and the signature is checked against this delegate at build time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_multitable_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_multitable_process_valuesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_multitable_saved_choicesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_multitable_saved_choicesCompletedEventArgs)

    ''' <summary>
    ''' Each delegate instance is immutable. AddHandler builds a new combined delegate rather than
    ''' changing the old one, so a copy of the old value taken before attaching still leaves out the
    ''' new handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_multitable_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_multitable_valueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_my_dayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_my_dayCompletedEventArgs)

    ''' <summary>
    ''' This delegate and its _3_0 and _3_0_R neighbours are three standalone types. Moving a
    ''' handler instance between them means building a new delegate around the existing one's Invoke
    ''' method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_my_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_my_machinesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_my_machines_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_my_machines_3_0CompletedEventArgs)

    ''' <summary>
    ''' Letter suffixes such as _R are likewise only part of the name. They take part in the
    ''' character-by-character ordering, and nothing in the declaration gives them a meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_my_machines_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_my_machines_3_0_RCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_n_top_deviationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_n_top_deviationsCompletedEventArgs)

    ''' <summary>
    ''' A handler written for the unsuffixed n_top_deviations delegate can be attached here as well
    ''' only if its e parameter is declared as a type both arguments classes convert to, such as
    ''' Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_n_top_deviations_15_2_155CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_n_top_deviations_15_2_155CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_n_top_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_n_top_scrap_reasonsCompletedEventArgs)

    ''' <summary>
    ''' Reflection on this type shows an Invoke method with the same two parameters.
    ''' Delegate.CreateDelegate(Type, MethodInfo) checks a method against that shape and throws
    ''' ArgumentException when the method cannot bind, so wiring by name fails at bind time rather
    ''' than when the delegate is invoked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_narrow_log_tablesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_narrow_log_tablesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_new_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_new_eventsCompletedEventArgs)

    ''' <summary>
    ''' Because sender is passed along, one method can serve several raisers at once and tell them
    ''' apart by comparing sender with Is against each object it subscribed to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_new_generic_print_jobsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_new_generic_print_jobsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_new_material_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_new_material_reportingsCompletedEventArgs)

    ''' <summary>
    ''' [Delegate].Combine on two instances of this type returns one that invokes both in order.
    ''' Combining it with an instance of any other delegate type here throws ArgumentException,
    ''' because Combine requires identical types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_new_system_message_emailsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_new_system_message_emailsCompletedEventArgs)

    ''' <summary>
    ''' [Delegate].Remove drops the last matching occurrence from the invocation list. A handler
    ''' attached twice is therefore called twice per invocation until it has been removed twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_newest_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_newest_pallet_flagCompletedEventArgs)

    ''' <summary>
    ''' Monitor with a capital M sorts before card_no in the next entry because uppercase letters
    ''' come before lowercase ones in ordinal comparison. VB identifiers ignore case, so two names
    ''' here must differ in more than case to avoid a clash.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_Monitor_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_Monitor_card_noCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_card_noCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_card_no_bellerenCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_card_no_bellerenCompletedEventArgs)

    ''' <summary>
    ''' DynamicInvoke on an instance of this type checks argument types at run time and wraps any
    ''' exception from a handler in TargetInvocationException. A direct Invoke lets the exception
    ''' through unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_imported_jsonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_imported_jsonCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_order_waiting_for_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_order_waiting_for_machineCompletedEventArgs)

    ''' <summary>
    ''' An event declared As this type, such as Public Event Done As
    ''' fensavo_get_next_pallet_no_for_cardCompletedEventHandler, gets AddHandler, RemoveHandler and
    ''' RaiseEvent support with no further code. A Custom Event can replace those accessors where
    ''' attaching needs locking or logging.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_pallet_no_for_cardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_pallet_no_for_cardCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_next_pgCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_next_pgCompletedEventArgs)

    ''' <summary>
    ''' The delegate does no locking of its own. If the invoker raises it from several threads,
    ''' handlers can run at the same time, so any shared state they touch needs its own
    ''' synchronization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_nice_label_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_nice_label_dataCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_nice_label_pallet_flag_history_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_nice_label_pallet_flag_history_viewCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_np_colorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_np_colorCompletedEventArgs)

    ''' <summary>
    ''' Invocation is synchronous: the invoker waits until every attached handler has returned.
    ''' Handlers should therefore finish quickly or hand longer work off elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_np_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_np_statusCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_IA_to_performCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_IA_to_performCompletedEventArgs)

    ''' <summary>
    ''' One Sub with e As Object can handle both this delegate and the IA_to_perform one above it.
    ''' It then branches on TypeOf e Is fensavo_get_number_of_IA_to_performCompletedEventArgs to
    ''' tell which call finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_internal_activities_by_criteriaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_internal_activities_by_criteriaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_reportings_on_palletCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_reportings_on_palletCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_scrapsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_scrapsCompletedEventArgs)

    ''' <summary>
    ''' scraps and scraps_2_5 are distinct types. Unless one arguments class derives from the other,
    ''' a TypeOf test for the unsuffixed class is False for the _2_5 arguments, so a shared handler
    ''' should test each exact type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_scraps_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_scraps_2_5CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_stop_reasonCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_stopsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_stopsCompletedEventArgs)

    ''' <summary>
    ''' _2_3_L sorts after the unsuffixed stops entry because, after "stops", the unsuffixed name
    ''' continues with 'C' of Completed (0x43) and this one with '_' (0x5F).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_stops_2_3_LCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_stops_2_3_LCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_number_of_sys_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_number_of_sys_weekCompletedEventArgs)

    ''' <summary>
    ''' The object_ group runs from object_company_document_info to
    ''' object_work_order_pallet_flag_info. As elsewhere, each handler type pairs with the arguments
    ''' class whose name ends in EventArgs instead of EventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_company_document_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_company_document_infoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_import_json_filesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_import_json_filesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_partCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_parts_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_parts_listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_parts_list_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_parts_list_2_6_CCompletedEventArgs)

    ''' <summary>
    ''' _2_6_C_2 differs from _2_6_C only by its trailing _2, yet the two are unrelated types.
    ''' Unless one arguments class derives from the other, confusing them shows up as a type
    ''' mismatch in any handler that declares the exact class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_parts_list_2_6_C_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_parts_list_2_6_C_2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_parts_list_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_parts_list_3_0CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_scrap_reasonCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_scrap_reason_2_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_scrap_reason_2_2CompletedEventArgs)

    ''' <summary>
    ''' Because each e type here is a distinct class, one handler name can be overloaded across
    ''' several of these delegates. AddressOf then picks the overload whose e parameter matches the
    ''' delegate being bound.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_scrap_reason_per_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_scrap_reason_per_categoryCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_system_update_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_system_update_listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parametersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parametersCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parameters_2_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parameters_2_3CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parameters_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parameters_3_0CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parameters_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parameters_listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parameters_menu_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parameters_menu_listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_touch_parameters_menu_list_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_touch_parameters_menu_list_2_6_CCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_object_work_order_pallet_flag_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_object_work_order_pallet_flag_infoCompletedEventArgs)

    ''' <summary>
    ''' A Shared method can be attached as well. The delegate then has no target object, and
    ''' detaching uses AddressOf on the same Shared method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_odbc_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_odbc_data_sourceCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_last_process_value_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_last_process_value_by_record_noCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_machine_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_machine_listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_process_valuesCompletedEventArgs)

    ''' <summary>
    ''' _15_2_89 sorts before _16_1_17 because the first characters that differ are '5' and '6'.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_process_values_15_2_89CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_process_values_15_2_89CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_process_values_16_1_17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_process_values_16_1_17CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_opc_value_by_record_linkCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_opc_value_by_record_linkCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_open_alarms_for_machine_by_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_open_alarms_for_machine_by_userCompletedEventArgs)

    ''' <summary>
    ''' The declaration says nothing about what e exposes. Whether a result, an error or a
    ''' cancellation flag is available is decided by the arguments class, so read that class before
    ''' writing a handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_open_internal_activity_with_process_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_open_internal_activity_with_process_valueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operation_numbers_by_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operation_numbers_by_part_noCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operation_numbers_by_work_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operation_numbers_by_work_order_noCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operation_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operation_textsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operation_texts_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operation_texts_16_1_118CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operation_texts_by_machine_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operation_texts_by_machine_idCompletedEventArgs)

    ''' <summary>
    ''' A Handles clause can list several events, so one method with this signature can handle the
    ''' event on more than one WithEvents object and tell them apart through sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_operator_present_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_operator_present_at_machineCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_calendar_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_calendar_timeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_calendar_time_15_2_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_calendar_time_15_2_105CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellation_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellation_infoCompletedEventArgs)

    ''' <summary>
    ''' Five cancellation delegates follow the single cancellation_info one. Their only common base
    ''' type is MulticastDelegate, so a helper that accepts any of them must take [Delegate] or
    ''' MulticastDelegate and call DynamicInvoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellationsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellations_15_2_162CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellations_15_2_162CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellations_22_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellations_22_7_0CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellations_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellations_3_0CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_cancellations_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_cancellations_3_0_SCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_documentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_documentCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_document_16_1_33CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_document_16_1_33CompletedEventArgs)

    ''' <summary>
    ''' _21_2_0 comes before _2_5 because after the shared '2' the next characters are '1' (0x31)
    ''' and '_' (0x5F), and '1' is smaller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_document_21_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_document_21_2_0CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_document_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_document_2_5CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_document_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_document_3_0CompletedEventArgs)

    ''' <summary>
    ''' The for_planned_orders_from_monitor entry follows the _3_0 one because 'f' sorts after '3'.
    ''' Apart from its name, its signature has the same form as its neighbours'.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_document_for_planned_orders_from_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_document_for_planned_orders_from_monitorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_done_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_done_statusCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_done_status_16_1_12CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_done_status_16_1_12CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_end_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_end_timeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_good_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_good_qtyCompletedEventArgs)

    ''' <summary>
    ''' The _15_2_105 suffix also appears on the order_calendar_time and order_machine_cycles
    ''' delegates. A shared suffix gives the three no common type, so each still needs its own
    ''' handler, or one whose e is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_good_qty_15_2_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_good_qty_15_2_105CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_info_by_op_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_info_by_op_idCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_machine_cyclesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_machine_cyclesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_machine_cycles_15_2_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_machine_cycles_15_2_105CompletedEventArgs)

    ''' <summary>
    ''' A handler bound here through AddressOf is checked against this signature at the point of
    ''' binding. Under Option Strict Off, conversions inside the handler body are not checked as
    ''' strictly, so type errors within the handler can surface only at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_order_stop_code_not_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_stop_code_not_orderCompletedEventArgs)


    ''' <summary>
    ''' orders_at_Machine_Monitor follows order_stop_code_not_order because "order" is followed by
    ''' '_' (0x5F) in one name and 's' (0x73) in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_orders_at_Machine_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_orders_at_Machine_MonitorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_orders_for_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_orders_for_saved_pointCompletedEventArgs)

    ''' <summary>
    ''' A handler whose target is a short-lived object should be removed before that object is
    ''' discarded; otherwise a later invocation still reaches it through the invoker's reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_orders_from_external_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_orders_from_external_sourceCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_original_planned_end_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_original_planned_end_dateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_client_3_0_QCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_client_3_0_QCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_finished_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_finished_ordersCompletedEventArgs)

    ''' <summary>
    ''' The _2 variants of finished_orders and, below, of scrap each sit directly after their
    ''' unsuffixed partner, because 'C' of Completed sorts before '_'.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_finished_orders_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_finished_orders_2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_machineCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_running_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_running_ordersCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_scrapCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_overview_scrap_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_overview_scrap_2CompletedEventArgs)

    ''' <summary>
    ''' The signature stops at sender and e; whatever the order and start time call produced is read
    ''' only from the members of fensavo_get_p_order_and_start_timeCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
    Public Delegate Sub fensavo_get_p_order_and_start_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_p_order_and_start_timeCompletedEventArgs)

End Namespace
