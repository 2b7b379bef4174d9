' Declares the callback signatures for reporting finished asynchronous web-service calls on
' machines, log books, logins, stored data and images, stop reasons and materials. Each delegate
' takes the raising object as Object and an args class dedicated to one operation, so a handler
' written for one completion cannot be attached to another unless its own parameters are widened.
' Control runs from the code that starts an asynchronous call, through the reply, to the handlers
' subscribed to the matching completion event. The delegates hold no state and need no call order;
' each one is tied only to its args class and to the event that uses it.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Uses the fully spelled GeneratedCodeAttribute, which records the generating tool's name and a
''' second string; the entries below write GeneratedCode without the suffix, and Visual Basic
''' resolves both spellings to the same attribute class, which analysis tools read to skip warnings
''' on these declarations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_latest_started_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_latest_started_activityCompletedEventArgs)

''' <summary>
''' A method attached through AddHandler or Handles may take Object and this exact args class, or a
''' wider parameter such as EventArgs, because Visual Basic relaxed delegate conversion accepts
''' widening parameter types; it may even omit both parameters if it does not need them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_latest_work_order_with_tool_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_latest_work_order_with_tool_idCompletedEventArgs)

''' <summary>
''' This delegate and the _single one below share a stem but are separate types; even with the same
''' parameter shape, an instance of one cannot be assigned to a variable of the other without
''' wrapping its Invoke method in a new delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_list_of_stored_data_by_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_of_stored_data_by_typeCompletedEventArgs)

''' <summary>
''' A handler that reads members of e is bound to this args class, so moving it between this variant
''' and the plural one above means changing its parameter type too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_list_of_stored_data_by_type_singleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_of_stored_data_by_type_singleCompletedEventArgs)

''' <summary>
''' sender arrives as Object; with Option Strict Off a late-bound member call on it compiles without
''' a cast and fails only at run time if the object lacks that member, so an explicit DirectCast
''' exposes such mistakes sooner.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_list_of_stored_imagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_of_stored_imagesCompletedEventArgs)

''' <summary>
''' Like every delegate here it is multicast: handlers attached to one event run in the order they
''' were added, and an exception thrown by one keeps the handlers after it from running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_list_of_stored_images_informationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_of_stored_images_informationCompletedEventArgs)


''' <summary>
''' The unsuffixed log-book list delegate opens a group of six, counting the five lettered forms
''' below, each with its own args class; one method can serve all six only if its e parameter is
''' declared as a shared base such as EventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_listCompletedEventArgs)

''' <summary>
''' RemoveHandler finds the subscription to drop by delegate equality, which holds only when the
''' same method on the same target instance is wrapped; a lambda written out again at removal time
''' will not match, so keep the instance used for AddHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_list_2_4_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_list_2_4_ACompletedEventArgs)

''' <summary>
''' A subscribed instance method keeps its object reachable for as long as the raising object holds
''' the delegate, so a short-lived form that attaches to a long-lived sender should detach when it
''' closes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_list_2_4_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_list_2_4_BCompletedEventArgs)

''' <summary>
''' A lambda with untyped parameters attached to the matching event takes Object and this args class
''' from the signature, so members of e are early-bound inside it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_list_2_4_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_list_2_4_CCompletedEventArgs)

''' <summary>
''' The delegate is a Sub, so nothing computed in a handler flows back to the raiser; results have
''' to be stored in fields or passed on by the handler itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_list_2_4_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_list_2_4_DCompletedEventArgs)

''' <summary>
''' Last of the lettered log-book list group; if this signature changes, every handler bound through
''' Handles to the matching event fails at compile time rather than at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_list_2_4_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_list_2_4_GCompletedEventArgs)




''' <summary>
''' The machine-level and record-level log-book delegates here keep the same two parameters; only
''' the args class decides what a handler can read from e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_on_machineCompletedEventArgs)

''' <summary>
''' As with the list variants, a single handler for both the machine and the record completion needs
''' an e parameter wide enough to accept both args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_recordCompletedEventArgs)



''' <summary>
''' Handlers that update a user interface must run on that interface's thread; if the completion is
''' raised on a pool thread, the handler has to marshal back with Control.Invoke or a
''' SynchronizationContext before touching controls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_logged_in_employees_in_areaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_logged_in_employees_in_areaCompletedEventArgs)

''' <summary>
''' It carries no state of its own; all a handler learns about the finished call comes through e, so
''' nothing here needs resetting between calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_login_info_for_domain_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_login_info_for_domain_userCompletedEventArgs)

''' <summary>
''' The machine delegates start here and run to the end of the file; their order in the file has no
''' effect on behaviour, so a new declaration can be placed anywhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_SFCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_SFCompletedEventArgs)

''' <summary>
''' A handler for this stop-reason list and one for the plain machine-bound list below must be
''' written separately or share a method with a widened e parameter, because their args classes
''' differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0CompletedEventArgs)

''' <summary>
''' Declared outside any class, so any code in the same namespace can name this type without
''' qualifying it by a containing class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_blocking_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_blocking_statusCompletedEventArgs)

''' <summary>
''' Four machine-bound stop-reason delegates follow, plain, numerically suffixed, from-category and
''' stop-group; identical shapes do not make them interchangeable, since delegate compatibility is
''' decided by type and not by signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_bound_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_bound_stop_reason_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_bound_stop_reason_list_16_1_8CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_bound_stop_reason_list_16_1_8CompletedEventArgs)

''' <summary>
''' Converting a handler from this delegate to the stop-group one requires a new delegate built from
''' the same method, for example with AddressOf, rather than a cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEventArgs)

''' <summary>
''' The buffered machine delegate and the buffered machine-status one further down are unrelated
''' types despite the shared word; each is raised only for its own operation's event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_bufferedCompletedEventArgs)

''' <summary>
''' The cycle-time, cycle-timestamps and cycles-per-hour delegates that follow each get their own
''' args class, so the shape of each result is fixed by that class and not by the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_cycle_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_cycle_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_cycle_timestampsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_cycle_timestampsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_cycles_per_hourCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_cycles_per_hourCompletedEventArgs)

''' <summary>
''' The plain machine-data delegate and its lettered form below are distinct; a handler written
''' against one args class will not bind to the other's event without widening e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_data_2_6_FCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_data_2_6_FCompletedEventArgs)

''' <summary>
''' As with every delegate here, the compiler also gives this type Invoke, BeginInvoke and
''' EndInvoke, but the raiser only needs Invoke to call the attached handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_direct_connectedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_direct_connectedCompletedEventArgs)

''' <summary>
''' Efficiency delegates, plain and suffixed, follow the same rule as the other pairs: separate args
''' classes and no implicit conversion between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_effCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_eff_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_eff_15_2_37CompletedEventArgs)

''' <summary>
''' The ERP-mapping pair and the machine-id lookups after it, by card number, description, ERP
''' resource and single ERP resource, each carry their own args class, so a lookup's handler cannot
''' be reused for another lookup without widening e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_erp_mappingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_erp_mappingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_erp_mapping_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_erp_mapping_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_id_from_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_id_from_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_id_from_card_no_16_1_20CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_id_from_card_no_16_1_20CompletedEventArgs)

''' <summary>
''' A handler attached twice to the same event runs twice per completion, since the multicast list
''' keeps duplicates; one RemoveHandler drops only one of them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_id_from_descriptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_id_from_descriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_id_from_erp_resourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_id_from_erp_resourceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_id_from_single_erp_resourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_id_from_single_erp_resourceCompletedEventArgs)

''' <summary>
''' The line-related list delegates here differ only by args class from the machine-list family that
''' follows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_in_lines_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_in_lines_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_lines_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_lines_listCompletedEventArgs)

''' <summary>
''' Machine-list delegates, plain and suffixed, begin here; five forms share this stem before the
''' department-filtered ones, and each needs a separately typed handler unless e is declared as a
''' common base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_15_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_15_2_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_3_0_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_3_0_1CompletedEventArgs)

''' <summary>
''' The department-filtered machine-list group has four forms including this plain one; their args
''' classes are separate, so handlers must match the exact form being subscribed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_depCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_depCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_dep_2_6_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_dep_2_6_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_dep_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_dep_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_dep_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_dep_3_0_NCompletedEventArgs)

''' <summary>
''' Each completion event may be subscribed by several screens at once; because delegates are
''' multicast, each subscriber's handler runs once for every completion raised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_for_process_data_live_displayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_for_process_data_live_displayCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_list_stopreason_at_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_stopreason_at_machinesCompletedEventArgs)

''' <summary>
''' Locations, plain and suffixed, form another non-interchangeable pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_locationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_locationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_locations_15_2_89CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_locations_15_2_89CompletedEventArgs)

''' <summary>
''' The setting and property delegates in this stretch carry settings-related args classes; which
''' member of e holds the payload is defined there, not in the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_machine_setting_machine_propertyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_notesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_notesCompletedEventArgs)

''' <summary>
''' Parent-list, position and priority delegates follow; none of them shares an args class with
''' another, so each event accepts only handlers typed for its own class or a wider one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_parent_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_parent_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_positionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_positionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_priorityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_priorityCompletedEventArgs)

''' <summary>
''' The priority-log pair follows the same pattern, with the suffixed form needing its own handler
''' signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_priority_logCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_priority_logCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_priority_log_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_priority_log_3_0_SCompletedEventArgs)

''' <summary>
''' The process master-data and process-parameter delegates, including the suffixed company form,
''' are separate types even where names differ only by the trailing number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_process_master_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_process_master_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_process_parameters_for_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_process_parameters_for_companyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_process_parameters_for_company_16_1_36CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_process_parameters_for_company_16_1_36CompletedEventArgs)

''' <summary>
''' The process-value log delegate is another single, stand-alone type with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_process_value_logCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_process_value_logCompletedEventArgs)

''' <summary>
''' The run-time pair and the running-orders delegate after it each have separate args classes; a
''' handler written for one must not be moved to another without updating e's type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_run_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_run_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_run_time_15_2_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_run_time_15_2_105CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_running_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_running_ordersCompletedEventArgs)

''' <summary>
''' Three machine-settings view delegates follow; a shared handler for them needs an e typed as a
''' common base and a run-time type check before reading operation-specific members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_setting_part_type_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_setting_part_type_propertyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_settings_all_parts_machine_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_settings_all_parts_machine_viewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_settings_machine_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_settings_machine_viewCompletedEventArgs)

''' <summary>
''' Its args class is the only place that defines what a finished performance-codes call returns;
''' the delegate itself fixes just the parameter types a handler must accept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_specific_performance_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_specific_performance_codesCompletedEventArgs)

''' <summary>
''' The machine-status family is the largest here: the plain form, numbered and lettered forms, then
''' buffered, data, data2 and ds forms, each with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_16_1_76CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_16_1_76CompletedEventArgs)

''' <summary>
''' With so many status variants, a handler can end up attached to the wrong event without any
''' compile error when its e is typed as EventArgs, so narrower parameter types catch mismatches at
''' build time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_16_1_89CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_16_1_89CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_16_1_95CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_16_1_95CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_16_1_97CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_16_1_97CompletedEventArgs)

''' <summary>
''' These numbered status forms differ only by suffix; the compiler keeps them apart by type, so
''' picking the right one when adding a handler depends on matching the exact event name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_20_0_12CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_20_0_12CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_20_0_14CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_20_0_4CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_20_0_4CompletedEventArgs)

''' <summary>
''' The status delegates from here on are still separate types from the ones above, though the
''' parameter shapes match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_2_6_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_2_6_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_2_6_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_2_6_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_2_6_DCompletedEventArgs)

''' <summary>
''' The lettered status forms continue the same pattern; each event expects a handler typed for its
''' own args class or a wider base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0_FCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0_FCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0_GCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_3_0_SCompletedEventArgs)

''' <summary>
''' The buffered status delegate, like the data and ds forms below, is unrelated to the buffered
''' machine delegate earlier apart from the shared word.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_bufferedCompletedEventArgs)

''' <summary>
''' The data2 and data status forms are separate types; a handler for one will not bind to the
''' other's event without widening e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_data2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_data2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_status_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_status_dsCompletedEventArgs)

''' <summary>
''' The stop-reason list and selected-items delegates are distinct from the machine-bound
''' stop-reason group above; subscribing one in place of another fails to compile when e is narrowly
''' typed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_stop_reason_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_stop_reason_list_selected_itemsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_stop_reason_list_selected_itemsCompletedEventArgs)

''' <summary>
''' Lookup by ERP resource here and the machine-id lookups above are unrelated delegate types,
''' despite similar wording.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machine_with_erp_resourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_with_erp_resourceCompletedEventArgs)

''' <summary>
''' The machines delegates, plain and suffixed, open a long run of multi-machine completions, each
''' with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machinesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_16_1_13CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_16_1_13CompletedEventArgs)

''' <summary>
''' Running-orders, direct-connected running-orders and running part-number delegates each require
''' separately typed handlers; a shared method has to accept a common base for e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_running_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_running_ordersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_running_orders_direct_connectedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_running_orders_direct_connectedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_running_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_running_part_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_running_part_no_15_2_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_running_part_no_15_2_105CompletedEventArgs)

''' <summary>
''' The employee, expired-calculation, log-book and stop-reason filtered machine lists are four
''' separate types, so no handler binds to more than one of their events without a widened e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_with_employee_logged_inCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_with_employee_logged_inCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_with_expired_performance_calculationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_with_expired_performance_calculationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_with_log_bookCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_with_log_bookCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_with_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_with_stop_reasonCompletedEventArgs)

''' <summary>
''' As with every delegate here, the raiser passes itself as sender; a handler serving several
''' raisers can tell them apart by comparing sender against stored references with Is.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_machines_without_specific_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machines_without_specific_stop_reasonCompletedEventArgs)

''' <summary>
''' The man-at-machine quantity and man-factor delegates carry their own args classes and no shared
''' members beyond what those classes define.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_man_at_machine_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_man_at_machine_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_man_factor_SF175CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_man_factor_SF175CompletedEventArgs)

''' <summary>
''' Manual internal-activity delegates, plain and suffixed, follow the usual pair rule: no
''' assignment between them without building a new delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_manual_internal_activitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manual_internal_activitiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_manual_internal_activities_15_2_160CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manual_internal_activities_15_2_160CompletedEventArgs)

''' <summary>
''' The manually-linked-files pair works the same way; the suffixed form's args class is separate
''' from the plain one's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_manually_linked_filesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manually_linked_filesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_manually_linked_files_16_1_102CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manually_linked_files_16_1_102CompletedEventArgs)

''' <summary>
''' The setup-time delegate is a single stand-alone type with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_manuell_setup_time_hstCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manuell_setup_time_hstCompletedEventArgs)

''' <summary>
''' The Excel-export master-data pair keeps separate args classes, so export handlers must be typed
''' for the form being subscribed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_master_data_for_excel_exportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_master_data_for_excel_exportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_master_data_for_excel_export_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_master_data_for_excel_export_3_0_NCompletedEventArgs)

''' <summary>
''' The two planned-order material delegates, by suffix, are separate types; one handler serves both
''' only with a widened e parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_material_for_planned_orders_JeevesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_material_for_planned_orders_JeevesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_material_for_planned_orders_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_material_for_planned_orders_monitorCompletedEventArgs)

''' <summary>
''' The material reporting-info pair follows the same rule; the suffixed form is not assignable to
''' the plain one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_material_reporting_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_material_reporting_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_material_reporting_info_20_0_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_material_reporting_info_20_0_2CompletedEventArgs)

''' <summary>
''' The melt-batch delegate closes the file and, like the rest, fixes only the two parameter types;
''' everything about the finished call lives in its args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_melt_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_melt_batchCompletedEventArgs)
