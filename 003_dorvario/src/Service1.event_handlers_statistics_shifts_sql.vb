''' <summary>
''' Each delegate is the callback type for one asynchronous service call, and its second parameter
''' is the args type named after that same call. A handler has to take exactly that args type, so
''' renaming a delegate here also means renaming its args type and every handler that names either
''' one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_calvavo_settings_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calvavo_settings_21_12_0CompletedEventArgs)

''' <summary>
''' The sender parameter is typed Object, as in the standard .NET event pattern, so a handler must
''' cast it before using it as a more specific type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf348_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf348_dataCompletedEventArgs)

''' <summary>
''' Delegates are multicast, so several handlers can be attached to one completion. They run in the
''' order they were attached, and if one throws, the ones after it do not run.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf71_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf71_textCompletedEventArgs)

''' <summary>
''' Every delegate here is a Sub, so a handler cannot pass a value back to the caller through the
''' delegate. Any follow-up work has to happen inside the handler or be stored somewhere the caller
''' can read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf88_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf88_infoCompletedEventArgs)

''' <summary>
''' The GeneratedCode attribute only records a tool name and a version string as metadata; it
''' changes nothing at run time. Code analysis and coverage tools commonly read it and skip warnings
''' for the declaration it marks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf90_box_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf90_box_rowCompletedEventArgs)

''' <summary>
''' This type and fensavo_get_sf90_row differ only in their name endings but are separate delegates
''' with separate args types. A handler written for one will not bind to the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf90_pallet_flag_history_16_1_116CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf90_pallet_flag_history_16_1_116CompletedEventArgs)

''' <summary>
''' A handler attached to this delegate through a lambda, such as Sub(s, e) ..., gets both of its
''' parameter types from the delegate. The lambda's e is therefore
''' fensavo_get_sf90_rowCompletedEventArgs without being declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf90_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf90_rowCompletedEventArgs)

''' <summary>
''' Visual Basic's relaxed delegate conversion lets AddressOf bind a Sub that declares no parameters
''' at all to this delegate. Use that form when a handler only needs to know the call finished and
''' never reads sender or e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf90_row_from_mouldingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf90_row_from_mouldingCompletedEventArgs)

''' <summary>
''' If a handler is attached with AddHandler and an inline lambda, repeating the same lambda text in
''' RemoveHandler builds a new delegate instance and detaches nothing. To remove such a handler
''' later, keep the delegate in a variable and pass that same instance to both statements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf98_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf98_dataCompletedEventArgs)

''' <summary>
''' Calling Invoke directly on a variable of this type that holds Nothing throws a
''' NullReferenceException. RaiseEvent checks for Nothing itself, so raising through an event does
''' not need a separate check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sf_stateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf_stateCompletedEventArgs)

''' <summary>
''' Delegate instances are immutable. Attaching or removing a handler produces a new combined
''' delegate, so a reference read before AddHandler keeps calling only the handlers it held at that
''' moment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_codesCompletedEventArgs)

''' <summary>
''' The _period name marks a separate call from fensavo_get_shift_codes, with its own args type.
''' Match the handler to the call that was actually started.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_codes_periodCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_codes_periodCompletedEventArgs)

''' <summary>
''' Attaching the same method twice makes it run twice on one completion. RemoveHandler then takes
''' off one occurrence, the last one added, so the method still runs once until it is removed again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_handoverCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_handoverCompletedEventArgs)

''' <summary>
''' Attaching an instance method stores a reference to its object inside the delegate. That object
''' therefore stays reachable for as long as the delegate is kept, until the handler is removed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_handover_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_handover_headerCompletedEventArgs)

''' <summary>
''' A Shared method can be attached as well as an instance method. The delegate then holds no target
''' object, and equality between two such delegates depends on the method alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_interval_shifts_backCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_interval_shifts_backCompletedEventArgs)

''' <summary>
''' Delegate types compile to sealed classes derived from MulticastDelegate, so nothing can inherit
''' from this type to add members or change the signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_overhand_headersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_overhand_headersCompletedEventArgs)

''' <summary>
''' Because sender is typed Object, DirectCast throws InvalidCastException when the object is not of
''' the named type. TryCast returns Nothing in that case instead, and then needs its own check
''' before use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shift_overhand_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_overhand_schedulesCompletedEventArgs)

''' <summary>
''' The signature does not stop a caller from passing Nothing for sender or for e. A handler that
''' dereferences either one relies on the code that raises the completion to supply real objects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_shiftsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shiftsCompletedEventArgs)

''' <summary>
''' Visual Basic identifiers are not case sensitive. A new delegate whose name differed from this
''' one only by the capital F would clash with it at compile time instead of being a separate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_signed_in_at_FensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_signed_in_at_FensavoCompletedEventArgs)

''' <summary>
''' Only the capital M separates this name's ending from a lowercase form. Since identifiers ignore
''' case, no second delegate can be declared with that ending in lowercase.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_signed_in_at_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_signed_in_at_MonitorCompletedEventArgs)

''' <summary>
''' This type and fensavo_get_signed_in_at_Monitor are distinct delegate types. A handler for one
''' cannot be attached to the other's completion, even though both calls share a base name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_signed_in_at_Monitor_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_signed_in_at_Monitor_3_0CompletedEventArgs)

''' <summary>
''' The parameter names sender and e take part in named arguments, as in Invoke(sender:=x, e:=y).
''' Renaming them breaks any caller that passes arguments by name, even though the types stay the
''' same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_signed_in_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_signed_in_at_machineCompletedEventArgs)

''' <summary>
''' A handler's own parameter names do not have to be sender and e. Only the parameter types and
''' their order must fit when the method is bound with AddressOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_signed_in_user_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_signed_in_user_infoCompletedEventArgs)

''' <summary>
''' If one attached handler throws, the exception reaches the code that invoked the delegate. To let
''' each handler run regardless, call GetInvocationList and invoke the entries one by one, each
''' inside its own Try block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_single_consumption_tool_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_single_consumption_tool_dataCompletedEventArgs)

''' <summary>
''' The Public modifier makes this delegate visible to any assembly that references this one.
''' Changing its parameter list then breaks code outside this project that declares matching
''' handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_single_four_pack_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_single_four_pack_recordCompletedEventArgs)

''' <summary>
''' Under relaxed delegate conversion, a Function with matching parameters can also be bound to this
''' Sub delegate. Its return value is discarded when the delegate runs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_single_stop_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_single_stop_infoCompletedEventArgs)

''' <summary>
''' Comparing two instances of this type with Equals is true only when they point to the same method
''' on the same target object. RemoveHandler uses this rule to find the entry to take off.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_siteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_siteCompletedEventArgs)

''' <summary>
''' The B, C and R slide show delegates are three separate types. Each args type belongs only to its
''' own delegate, so one handler cannot take all three.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_slide_show_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_slide_show_3_0_BCompletedEventArgs)

''' <summary>
''' The C ending is part of the type's name, so a reference to this delegate has to spell it out in
''' full. Code that names only the base without the suffix refers to no type here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_slide_show_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_slide_show_3_0_CCompletedEventArgs)

''' <summary>
''' [Delegate].Combine accepts only delegates of one exact type. Passing it one instance of this
''' type and one of the B or C form throws ArgumentException at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_slide_show_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_slide_show_3_0_RCompletedEventArgs)

''' <summary>
''' BeginInvoke and EndInvoke on a delegate are not supported on .NET Core and later, where they
''' throw PlatformNotSupportedException. Invoke runs all attached handlers synchronously on the
''' calling thread.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_smartchart_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_smartchart_dataCompletedEventArgs)

''' <summary>
''' A handler marked Async Sub returns to the invoker at its first Await. Any exception thrown after
''' that point does not reach the code that invoked the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sorted_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sorted_machinesCompletedEventArgs)

''' <summary>
''' The parameters are declared ByVal. A handler that assigns a new object to e changes only its own
''' local copy of the reference, and handlers attached after it still receive the original argument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_special_functionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_special_functionCompletedEventArgs)

''' <summary>
''' fensavo_get_special_function and this _2_6_C form are distinct calls with distinct args types.
''' Keep each handler paired with the delegate of the same full name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_special_function_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_special_function_2_6_CCompletedEventArgs)

''' <summary>
''' A field or event of this delegate type starts as Nothing until the first handler is attached.
''' Removing the last handler makes it Nothing again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_special_function_stateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_special_function_stateCompletedEventArgs)

''' <summary>
''' The signature carries only sender and the args object. Any other data a handler needs has to
''' come from e, from sender after a cast, or from state the handler's own object holds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_specific_devexpress_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_specific_devexpress_report_layoutCompletedEventArgs)

''' <summary>
''' Reflection sees the signature on the compiler-generated Invoke method.
''' GetType(...).GetMethod("Invoke") returns the sender and e parameters in the order they are
''' declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_specific_opc_actionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_specific_opc_actionCompletedEventArgs)

''' <summary>
''' Two delegate types with identical parameter lists still cannot be assigned to each other.
''' Converting one to the other means creating a new delegate with AddressOf on the existing
''' instance's Invoke.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_specific_stop_reason_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_specific_stop_reason_infoCompletedEventArgs)

''' <summary>
''' Several handlers may be attached to this single delegate type. They all receive the same sender
''' and e references on one completion, in attach order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_specified_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_specified_machineCompletedEventArgs)

''' <summary>
''' Under Option Strict On, relaxed delegate conversion still rejects a handler whose parameters
''' would need a narrowing conversion from Object or from the args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sql_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_overviewCompletedEventArgs)

''' <summary>
''' The record_no_3_0_T ending belongs to this delegate alone. The plain sql_overview delegate just
''' above it is a separate type with a separate args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sql_overview_record_no_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_overview_record_no_3_0_TCompletedEventArgs)

''' <summary>
''' The link_list and link_result delegates differ only in their last word. A handler written for
''' one will not compile when attached to the other, because the args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sql_query_link_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_query_link_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sql_query_link_resultCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_query_link_resultCompletedEventArgs)

''' <summary>
''' Handlers are called one at a time on the invoking thread. A slow handler holds up every handler
''' attached after it, along with the code that invoked the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_sql_queueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_queueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_started_activities_with_checklistsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_started_activities_with_checklistsCompletedEventArgs)

''' <summary>
''' Reading a field of this type into a local variable once and invoking the local keeps the handler
''' list fixed for that call, even if another thread attaches or removes handlers at the same
''' moment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_machine_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_machine_effCompletedEventArgs)

''' <summary>
''' The _I and _M delegates for this statistics call are separate types. Switching a caller from one
''' to the other means changing the handler's args parameter as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_statistics_machine_eff_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_statistics_machine_eff_3_0_ICompletedEventArgs)

''' <summary>
''' The _M form mirrors the _I form just above in everything except the final letter, which is the
''' only thing that tells the two types apart to the compiler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_statistics_machine_eff_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_statistics_machine_eff_3_0_MCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_stop_reason_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_stop_reason_3_0_CCompletedEventArgs)

''' <summary>
''' The _3_0_C and _3_0_N stop reason delegates take different args types. A shared helper called
''' from both handlers has to accept what the two have in common rather than either args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_stop_reason_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_stop_reason_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_stop_reason_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_stop_reason_groupCompletedEventArgs)

''' <summary>
''' The _new, _group and lettered stop reason delegates nearby are each their own type. Picking one
''' by its leading words alone can attach a handler to a delegate that never fires for the intended
''' call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_order_stop_reason_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_order_stop_reason_newCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_stat_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stat_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistical_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistical_dataCompletedEventArgs)

''' <summary>
''' The unsuffixed category delegate is distinct from every suffixed category form that follows,
''' including the _date and _eff variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_categoryCompletedEventArgs)

''' <summary>
''' The unsuffixed, _3_0_I, _3_0_J and _3_0_R category delegates each declare their own args type.
''' Handlers written for one form do not carry over to the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_3_0_JCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_3_0_JCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_date_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_date_3_0_ICompletedEventArgs)

''' <summary>
''' The _eff and _eff_15_2_37 category delegates are separate types even though one name extends the
''' other. Each needs its own handler signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_effCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_category_eff_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_category_eff_15_2_37CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_departmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_departmentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_3_0_JCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_3_0_JCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_3_0_RCompletedEventArgs)

''' <summary>
''' The _date and _date_3_0_I department delegates differ only in their ending. The args parameter
''' is what makes a handler fit one and not the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_date_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_date_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_effCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_eff_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_eff_15_2_37CompletedEventArgs)

''' <summary>
''' Of the department delegates, only this one ends in _for_interval. Its args type is shared with
''' none of the _date, _eff or lettered department forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_department_for_intervalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_department_for_intervalCompletedEventArgs)

''' <summary>
''' Suffixed names such as this one are matched by the full name, not by the base name. The
''' delegate, its args type and the handler must all use the same full name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_eff_16_1_75CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_eff_16_1_75CompletedEventArgs)

''' <summary>
''' The machine statistics delegates start here and run through the _divided and _date forms. Each
''' one pairs with its own same-named args type only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_date_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_date_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_dividedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_dividedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_divided_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_divided_newCompletedEventArgs)

''' <summary>
''' _divided, _divided_new and _divided_new_15_2_37 are three separate types, each a longer name
''' than the one before. A handler for the shorter name does not bind to the longer one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_machine_divided_new_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_machine_divided_new_15_2_37CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machinesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_3_0_JCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_3_0_JCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_3_0_RCompletedEventArgs)

''' <summary>
''' The my_machines group repeats the category and department pattern of unsuffixed, lettered, _date
''' and _eff forms. Every form keeps its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_date_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_date_3_0_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_effCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_my_machines_eff_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_my_machines_eff_15_2_37CompletedEventArgs)

''' <summary>
''' run_time_stop_time has no suffix and only one form here, so handlers for it cannot be confused
''' with a lettered variant.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_run_time_stop_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_run_time_stop_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_groupCompletedEventArgs)

''' <summary>
''' The start_and_stop_date ending makes this a separate type from the stop_group delegate above it,
''' with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_group_start_and_stop_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_group_start_and_stop_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_15_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_15_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_category_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_category_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_category_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_category_3_0_DCompletedEventArgs)

''' <summary>
''' Visual Basic allows identifiers of up to 1023 characters, so even names as long as this one
''' compile. Every reference still has to spell the full name exactly, though not in the same letter
''' case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_department_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_department_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_department_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_department_3_0_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompletedEventArgs)

''' <summary>
''' Among the stop reason group delegates, _historical_shift, _shift and _today are three separate
''' types. A handler for the current shift will not bind to the historical one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_group_historical_shiftCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_group_historical_shiftCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_group_shiftCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_group_shiftCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_group_todayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_group_todayCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_historical_shiftCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_historical_shiftCompletedEventArgs)

''' <summary>
''' The unsuffixed, _16_1_27 and _3_0_N historical shift delegates are three types. Moving a caller
''' between them means changing the args parameter of every handler it attaches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_historical_shift_16_1_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_historical_shift_16_1_27CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompletedEventArgs)

''' <summary>
''' The per_machine_my_machine delegates come in C, D and E forms plus a start_and_stop_date D form.
''' None of them share an args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompletedEventArgs)

''' <summary>
''' Only the R form of the shift stop reason delegate appears here, so its handlers cannot be reused
''' for any lettered stop reason delegate that has a different base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_shift_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_shift_3_0_RCompletedEventArgs)

''' <summary>
''' The _15_0, _16_1_27, _3_0 and _3_0_C start-and-stop-date delegates below are four different
''' types. Attaching a handler to the wrong one fails at compile time rather than at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_start_and_stop_date_15_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_start_and_stop_date_15_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27CompletedEventArgs)

''' <summary>
''' The _3_0 form and the _3_0_C form below it differ by one letter. Autocomplete can pick either,
''' and the compiler's type check on the args parameter is what catches a mismatch.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompletedEventArgs)

''' <summary>
''' The today delegates with _15_2, _15_2_37, _16_1_27 and _3_0_C endings are separate types, each
''' with its own args type. Pick the one whose full name matches the call being made.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_today_15_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_today_15_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_today_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_today_15_2_37CompletedEventArgs)

''' <summary>
''' The _16_1_27 today delegate is not interchangeable with the _15_2 forms above it. Each today
''' variant is matched only by its own full name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_today_16_1_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_today_16_1_27CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_today_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_today_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_zone_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_zone_3_0_CCompletedEventArgs)

''' <summary>
''' The zone stop reason delegates come in C and D forms plus a start_and_stop_date C form. Each is
''' a separate type with its own args parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_zone_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_zone_3_0_DCompletedEventArgs)

''' <summary>
''' This start_and_stop_date zone delegate is separate from the plain zone _3_0_C delegate even
''' though both end in _3_0_C. Match handlers by the whole name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompletedEventArgs)
