''' <summary>
''' Each delegate fixes the handler signature for the completion event of one asynchronous call. The
''' sender is the object that raised the event, and e is that call's own CompletedEventArgs type.
''' Because the args type is part of the signature, a handler written for one call does not match
''' another call's delegate. The exception is when its e parameter is widened, for example to
''' Object, which Visual Basic's relaxed delegate conversion accepts through AddressOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_transaction_history_per_week_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_week_3_0CompletedEventArgs)


''' <summary>
''' This delegate and the one above differ only by the trailing suffix, but they are separate types
''' with separate args classes. Subscribing to one completion does not subscribe to the other.
''' Switching a caller between them means changing both the event it handles and the e type its
''' handler declares.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_transaction_history_per_week_3_0_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_week_3_0_2CompletedEventArgs)


''' <summary>
''' These are multicast delegates. When several handlers are attached to one completion event, they
''' run in the order they were added. An exception thrown by one of them stops the later ones from
''' running, so a handler that can fail should catch its own errors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_transaction_queueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_queueCompletedEventArgs)


''' <summary>
''' The erp22 and plain erp delegates are distinct types. A handler bound to one of them will not
''' compile against the other unless e is widened, so keep each handler paired with the call it was
''' written for.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_transactions_erp22CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transactions_erp22CompletedEventArgs)


''' <summary>
''' A handler for the plain erp completion declares e with the erp args type. Converting an erp22
''' handler to it means changing only that parameter, because sender is Object in both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_transactions_erpCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transactions_erpCompletedEventArgs)


''' <summary>
''' Each delegate declared here becomes a class derived from MulticastDelegate, with an Invoke that
''' takes exactly these two parameters. RaiseEvent on an event of this type calls that Invoke, which
''' then runs each attached handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_translated_specialfunction_descriptionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_translated_specialfunction_descriptionsCompletedEventArgs)


''' <summary>
''' Attaching the same method twice with AddHandler makes it run twice per completion. RemoveHandler
''' takes off one occurrence at a time, so add and remove calls that do not balance leave a result
''' processed more than once.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unique_erp_resourcesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unique_erp_resourcesCompletedEventArgs)


''' <summary>
''' A delegate instance holds a strong reference to the object whose method it wraps. A subscriber
''' therefore stays reachable for as long as the raising object keeps it in its list. Detach with
''' RemoveHandler when the subscriber is finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unique_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unique_stop_reasonsCompletedEventArgs)


''' <summary>
''' RemoveHandler detaches only a delegate equal to one already in the list, meaning the same method
''' on the same target. A lambda passed to AddHandler has to be kept in a variable if it must be
''' removed later.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unique_work_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unique_work_order_noCompletedEventArgs)


''' <summary>
''' Visual Basic's relaxed conversion also accepts a handler that declares no parameters at all.
''' That suits code that only needs to know the call finished and ignores sender and e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unit_qty_planned_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unit_qty_planned_orderCompletedEventArgs)


''' <summary>
''' A Function can also be bound to this Sub delegate through AddressOf. Its return value is
''' discarded on every invocation, so nothing it returns reaches the code that raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unprinted_jobsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unprinted_jobsCompletedEventArgs)


''' <summary>
''' Because sender is typed Object, a handler shared by several raising objects has to cast it, for
''' instance with TryCast. It must then cope with Nothing when the cast does not apply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unprocessed_FENBENIX_material_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unprocessed_FENBENIX_material_recordsCompletedEventArgs)


''' <summary>
''' e is passed ByVal, so reassigning e inside a handler does not change what later handlers
''' receive. Changes made to the object e refers to are still seen by every handler that runs after
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unsent_mail_alarmsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unsent_mail_alarmsCompletedEventArgs)


''' <summary>
''' This suffixed delegate and the unsuffixed one above are independent. Code that listens for
''' unsent mail alarms has to attach to whichever of the two calls it actually starts, or its
''' handler is never raised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unsent_mail_alarms_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unsent_mail_alarms_3_0CompletedEventArgs)


''' <summary>
''' An event of this delegate type is Nothing until a handler is attached. RaiseEvent does nothing
''' in that case, while calling a delegate variable of this type that is Nothing directly throws
''' NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unsent_sf90_palletsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unsent_sf90_palletsCompletedEventArgs)


''' <summary>
''' The sms alarm delegate is separate from both mail alarm delegates above. A screen that reports
''' several kinds of alarm needs one subscription for each completion it waits on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_unsent_sms_alarmsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unsent_sms_alarmsCompletedEventArgs)


''' <summary>
''' Two delegate types with identical signatures still do not convert into each other. Moving an
''' instance of one to the other requires building a new delegate from the first one's Invoke
''' through AddressOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_untransferred_erp_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_untransferred_erp_qtyCompletedEventArgs)


''' <summary>
''' Handlers attached through a Handles clause need the raising object to be held in a WithEvents
''' field. Assigning a new object to that field moves the subscription to the new object and removes
''' it from the old one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_used_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_used_toolsCompletedEventArgs)


''' <summary>
''' The work order variant of used tools and the plain used tools delegate above take different args
''' types. Each needs its own handler unless e is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_used_tools_from_object_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_used_tools_from_object_work_orderCompletedEventArgs)


''' <summary>
''' This delegate is declared Public at namespace level, so it is visible to every project that
''' references this one. Changing its parameter types breaks compiled handlers in all of those
''' projects, not only here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_user_attention_mixed_slidesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_attention_mixed_slidesCompletedEventArgs)


''' <summary>
''' The GeneratedCodeAttribute on each delegate only records the producing tool in metadata and has
''' no effect at run time. Code analysers commonly use it to leave these members out of their
''' checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_user_defined_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_defined_sqlCompletedEventArgs)


''' <summary>
''' An exception thrown inside a handler is not absorbed by the delegate. It travels back through
''' RaiseEvent to the code that raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_user_domain_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_domain_codeCompletedEventArgs)


''' <summary>
''' In every delegate of this file, the args type name is the delegate name with EventHandler
''' replaced by EventArgs. That gives the e type to declare when writing a new handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_user_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_settingsCompletedEventArgs)


''' <summary>
''' A handler of this type runs on whichever thread invokes the delegate. Code that updates user
''' interface controls from it has to make sure it is on the controls' thread before touching them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_user_with_sys_message_for_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_with_sys_message_for_companyCompletedEventArgs)


''' <summary>
''' Delegates are immutable. AddHandler and RemoveHandler build a new combined delegate rather than
''' altering the old one, so a copy taken before invoking is unaffected by handlers added or removed
''' during the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_userdefined_attention_sql_resultCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_userdefined_attention_sql_resultCompletedEventArgs)


''' <summary>
''' Using one method for this delegate and for the users_with_specific_settings delegate below
''' requires e to be widened to Object, because the two args types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_users_with_employeeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_users_with_employeeCompletedEventArgs)


''' <summary>
''' Handlers attached to this delegate's event run one after another on the invoking thread. A slow
''' handler delays every later one and also delays the code that raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_users_with_specific_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_users_with_specific_settingsCompletedEventArgs)


''' <summary>
''' The valid calendars delegate is unrelated by type to the new_calendar delegates further down. A
''' handler written for one of them cannot serve another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_valid_calendarsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_valid_calendarsCompletedEventArgs)


''' <summary>
''' Three version delegates follow, each with its own args type. A handler shared between them needs
''' e declared as a common type such as Object, and must then check the runtime type before reading
''' any result from it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_version_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_version_infoCompletedEventArgs)


''' <summary>
''' This delegate sits between version_info and the 3_0_B variant. Its handler must declare e with
''' the version_information args type, not the version_info one whose name is only a few letters
''' shorter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_version_informationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_version_informationCompletedEventArgs)


''' <summary>
''' The 3_0_B suffix makes this a distinct type from version_information above. Moving a caller onto
''' it means changing its event subscription and its e type together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_version_information_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_version_information_3_0_BCompletedEventArgs)


''' <summary>
''' The plain Monitor warehouse location delegate and the qty_by_part_no variant below each carry
''' their own args type. A handler for one cannot be attached to the other's event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_warehouse_location_from_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_warehouse_location_from_MonitorCompletedEventArgs)


''' <summary>
''' Declaring e with this exact args type lets the compiler check at each AddHandler or Handles site
''' that the handler fits. A handler widened to Object gives up that check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEventArgs)


''' <summary>
''' Because sender arrives first, a single method bound to this delegate for several raising
''' instances can compare sender with stored references to tell which instance completed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_wo_documents_ERPCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_wo_documents_ERPCompletedEventArgs)


''' <summary>
''' The work order delegates below are all separate types even where the names overlap. Renaming or
''' removing one changes the type that every event declared with it and every handler bound to it
''' must match. The mismatch then surfaces as a compile error at those sites.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_orderCompletedEventArgs)


''' <summary>
''' The buffered work order delegate is not interchangeable with the plain work order one above. One
''' method cannot be attached to both events unless it widens e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_bufferedCompletedEventArgs)


''' <summary>
''' When one handler serves this crew size delegate and another delegate, test e with TypeOf ... Is
''' before reading from it. The handler then has no other way to know which call completed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_crew_sizeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_crew_sizeCompletedEventArgs)


''' <summary>
''' The 3_0_B work order details delegate and the machine variant below are separate types. Code
''' that moves between them changes the event it subscribes to and the handler's e declaration in
''' the same edit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_details_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_details_3_0_BCompletedEventArgs)


''' <summary>
''' A method with a Handles clause for this delegate's event is attached automatically when its
''' WithEvents field is set. An extra AddHandler for the same method on top of that would make it
''' run twice.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_details_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_details_machineCompletedEventArgs)


''' <summary>
''' The during_date and within_dates work order delegates are separate types despite their close
''' names. A handler for one needs its e type changed before it can be attached to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_during_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_during_dateCompletedEventArgs)


''' <summary>
''' Each delegate declaration also gives its type BeginInvoke and EndInvoke for running the handler
''' itself asynchronously. RaiseEvent uses only Invoke, so handling a completion needs neither.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_history_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_history_statisticsCompletedEventArgs)


''' <summary>
''' Six work order info delegates start here: info, info_from_record_no, info_on_machine, info_text,
''' info_text_by_company and information. Each has its own args type, so a handler written for one
''' fits none of the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_infoCompletedEventArgs)


''' <summary>
''' The record number variant needs its own handler. Its e cannot be read through the plain info
''' args type unless the handler first widens it to Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_info_from_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_info_from_record_noCompletedEventArgs)


''' <summary>
''' Keep handlers for the on_machine delegate paired with that call. A handler from another info
''' delegate attaches here only after e is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_info_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_info_on_machineCompletedEventArgs)


''' <summary>
''' info_text and info_text_by_company below differ only by the company suffix. As separate types,
''' they cannot share a handler that declares a typed e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_info_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_info_textCompletedEventArgs)


''' <summary>
''' A handler attached both to this by-company event and to another info event must take e as
''' Object. Using TryCast on it then yields Nothing for the wrong type instead of throwing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_info_text_by_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_info_text_by_companyCompletedEventArgs)


''' <summary>
''' information ends the six info delegates. Its name is close to work_order_info, but the types are
''' unrelated, so the compiler rejects a handler mixed up between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_informationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_informationCompletedEventArgs)


''' <summary>
''' This starts a family of seven material delegates that differ only by suffix. When code moves
''' from one member of the family to another, the handler's e parameter type has to move with it.
''' Otherwise the handler no longer matches the delegate and cannot be attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_15_2_161CompletedEventArgs)


''' <summary>
''' The 16_1_23 suffix is part of the type name. A handler written for the 15_2_161 material
''' delegate above does not fit here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_16_1_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_16_1_23CompletedEventArgs)


''' <summary>
''' 16_1_80 differs from 16_1_23 above only in its last number, but each has its own args class.
''' AddressOf to a handler written for the other fails to compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_16_1_80CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_16_1_80CompletedEventArgs)


''' <summary>
''' 2_5 is another separate material type. Moving a caller from it to 3_0 means changing both its
''' subscription and its handler's e type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_2_5CompletedEventArgs)


''' <summary>
''' The 3_0 and 3_0_N_2 material delegates remain two types. Attaching to one of their events never
''' delivers the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_3_0CompletedEventArgs)


''' <summary>
''' A handler that serves 3_0_N_2 together with other material delegates needs e as Object and a
''' type test for each args class it expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_3_0_N_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_3_0_N_2CompletedEventArgs)


''' <summary>
''' direct_erp closes the seven material delegates. Unlike the others it has no numeric suffix, yet
''' it is no more compatible with them than they are with each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_materials_direct_erpCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_materials_direct_erpCompletedEventArgs)


''' <summary>
''' A field of this delegate type can hold Nothing, a single handler, or a combined list.
''' Delegate.Combine and Delegate.Remove produce each new value when handlers are added or taken
''' off.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_process_value_limitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_process_value_limitsCompletedEventArgs)


''' <summary>
''' GetInvocationList on an instance of this type returns each attached handler separately. A raiser
''' can then call them one at a time and carry on when one of them throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_tool_insertsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_tool_insertsCompletedEventArgs)


''' <summary>
''' The tool insert delegate here and the unsuffixed one above carry different args types. A handler
''' written against one will not bind to the other's event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_tool_inserts_16_1_76CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_tool_inserts_16_1_76CompletedEventArgs)


''' <summary>
''' within_dates is distinct from during_date above. Its handler must declare e with the
''' within_dates args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_order_within_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_order_within_datesCompletedEventArgs)


''' <summary>
''' Two delegate instances of this type are equal when they wrap the same method on the same target.
''' That is why RemoveHandler with a fresh AddressOf still finds the handler added earlier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_work_resourcesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_work_resourcesCompletedEventArgs)


''' <summary>
''' Sub delegates return nothing. A handler cannot hand a value back to whatever raised the event,
''' so any result it derives has to be stored or forwarded by the handler itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_ws_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_ws_timeCompletedEventArgs)


''' <summary>
''' The unsuffixed zone overview delegate shares no handlers with the suffixed ones below. A
''' subscription to its event does not deliver their completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overviewCompletedEventArgs)


''' <summary>
''' Six zone overview delegates follow, each tied to its own args type. A screen that listens to
''' more than one of them needs one handler per delegate. The alternative is a single handler with e
''' widened to Object that tests the runtime type before use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overview_15_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overview_15_2_0CompletedEventArgs)


''' <summary>
''' 15_2_0 and 3_0 differ only by suffix. Switching between them must update the e type as well, or
''' the handler is rejected at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overview_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overview_3_0CompletedEventArgs)


''' <summary>
''' client_3_0 is a different type from the non-client 3_0 delegate above, with a different args
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overview_client_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overview_client_3_0CompletedEventArgs)


''' <summary>
''' The _O suffix marks yet another distinct type. A handler declared for client_3_0 does not fit
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overview_client_3_0_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overview_client_3_0_OCompletedEventArgs)


''' <summary>
''' client_3_0_O_2 differs from client_3_0_O only by _2, yet it cannot share that delegate's typed
''' handler. Use the args type whose name carries the same suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_zone_overview_client_3_0_O_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_zone_overview_client_3_0_O_2CompletedEventArgs)


''' <summary>
''' This name begins with getall rather than get_, so it sorts apart from the get_ delegates. Trace
''' its handlers by the full name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_getall_card_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_getall_card_summaryCompletedEventArgs)


''' <summary>
''' A lambda attached to this delegate can capture locals of the method that attached it. Those
''' locals stay alive until the lambda is removed from the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_gradate_pricesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_gradate_pricesCompletedEventArgs)


''' <summary>
''' The three import delegates here (dynamics data, dynamics material texts and json data) are
''' unrelated types. One import handler cannot serve all three unless e is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_import_dynamics_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_import_dynamics_dataCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_import_dynamics_material_texts_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_import_dynamics_material_texts_dsCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_import_json_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_import_json_dataCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_increase_detail_planning_bundle_run_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_increase_detail_planning_bundle_run_orderCompletedEventArgs)


''' <summary>
''' The single and batch pallet flag number delegates are separate. Code that issues both calls
''' needs both subscriptions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_increment_wo_pallet_flag_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_increment_wo_pallet_flag_noCompletedEventArgs)


''' <summary>
''' A handler written for the single increment delegate above cannot be reused here without changing
''' e to this batch args type or to Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_increment_wo_pallet_flag_no_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_increment_wo_pallet_flag_no_batchCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_initialize_fensavo_erp_mail_time_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_initialize_fensavo_erp_mail_time_settingCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_initiate_monitor_tool_relationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_initiate_monitor_tool_relationsCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_insert_Op_Planning_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_insert_Op_Planning_MonitorCompletedEventArgs)


''' <summary>
''' The plain started orders instruction delegate and the _2 variant below are distinct types. Each
''' needs handlers declared with its own e type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_insert_started_orders_instructionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_insert_started_orders_instructionCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_insert_started_orders_instruction_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_insert_started_orders_instruction_2CompletedEventArgs)


''' <summary>
''' Five internal activity delegates start here, each with a distinct args type. This first one
''' spells activities in the plural, so a search for internal_activity_ misses it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_internal_activities_set_deviationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_internal_activities_set_deviationCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_internal_activity_block_first_pieceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_internal_activity_block_first_pieceCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_internal_activity_block_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_internal_activity_block_pallet_flagCompletedEventArgs)


''' <summary>
''' lock_checklist_row and set_status_on_activity_and_checklist below both mention checklists, but
''' handlers for them cannot be swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_internal_activity_lock_checklist_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_internal_activity_lock_checklist_rowCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_internal_activity_set_status_on_activity_and_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_internal_activity_set_status_on_activity_and_checklistCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_invalidate_SF244_data_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_invalidate_SF244_data_by_record_noCompletedEventArgs)


''' <summary>
''' invert_pallet_flag_status is unrelated by type to the increment delegates and to
''' block_pallet_flag. Each of those completions needs its own handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_invert_pallet_flag_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_invert_pallet_flag_statusCompletedEventArgs)


''' <summary>
''' The is_ delegates from here on all share the same two-parameter shape, but their args types
''' differ. A single handler for several checks must take e as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_SF247_trace_record_createdCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_SF247_trace_record_createdCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_SF292_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_SF292_partCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_activity_open_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_activity_open_on_machineCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_card_cancelledCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_card_cancelledCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_fully_reported_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_fully_reported_card_noCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_machine_erp_connectedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_machine_erp_connectedCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_machine_running_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_machine_running_orderCompletedEventArgs)


''' <summary>
''' The suffixed running order check is a distinct type from the one above. Attaching a handler to
''' one does not deliver the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_machine_running_order_16_1_33CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_machine_running_order_16_1_33CompletedEventArgs)


''' <summary>
''' The calendar time and production time checks are separate delegates. Subscribing to one reports
''' nothing about the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_now_calendar_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_now_calendar_timeCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_now_production_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_now_production_timeCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_order_runningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_order_runningCompletedEventArgs)


''' <summary>
''' The same holds for this pair: the suffixed and plain order running delegates each need their own
''' subscription and matching e type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_order_running_16_1_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_order_running_16_1_6CompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_sf_active_on_any_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_sf_active_on_any_machineCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_is_valid_employee_numberCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_is_valid_employee_numberCompletedEventArgs)


''' <summary>
''' This delegate and the jh template delegate differ by one letter in their names. A typo in the
''' args type name either binds a handler to the wrong one or fails to compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_jb_ws_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_jb_ws_templateCompletedEventArgs)


''' <summary>
''' This delegate sits between the two template delegates but is unrelated to either of them by
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_pelrobex_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_pelrobex_testCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_jh_ws_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_jh_ws_templateCompletedEventArgs)


''' <summary>
''' The Monitor lagerlogg delegate is separate from both Monitor warehouse location delegates
''' earlier. None of their handlers fit it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_lagerlogg_time_criteria_from_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_lagerlogg_time_criteria_from_MonitorCompletedEventArgs)


''' <summary>
''' load_all_report_layout and load_report_layout below are distinct types. A handler for one is not
''' raised by the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_load_all_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_all_report_layoutCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_load_balancing_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_balancing_statusCompletedEventArgs)


''' <summary>
''' The dashboard settings and selected objects delegates have different suffixes and args types. A
''' dashboard that loads both needs two handlers or a widened e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_load_dashboard_settings_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_dashboard_settings_16_1_44CompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_load_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_report_layoutCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_load_selected_dashboard_objects_16_1_35CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_selected_dashboard_objects_16_1_35CompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_login_webCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_login_webCompletedEventArgs)


''' <summary>
''' The add_empty_part_settings and copy_settings machine setting delegates are separate. A handler
''' for one cannot be attached to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_machine_setting_add_empty_part_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_machine_setting_add_empty_part_settingsCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_machine_setting_copy_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_machine_setting_copy_settingsCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_manual_delete_OPWOCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_manual_delete_OPWOCompletedEventArgs)


''' <summary>
''' The delegate and its args type both use the spelling reciept. Search by that spelling when
''' tracing its handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_material_reciept_reportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_material_reciept_reportCompletedEventArgs)


''' <summary>
''' move_internal_activity is separate from the five internal activity delegates above, despite the
''' shared words.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_move_internal_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_move_internal_activityCompletedEventArgs)


''' <summary>
''' The add and delete delegates for my machines are separate types. Code that adds and then deletes
''' must subscribe to both completions, because neither handler sees the other's result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_my_machines_addCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_my_machines_addCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_my_machines_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_my_machines_deleteCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_new_calendarCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_new_calendarCompletedEventArgs)


''' <summary>
''' The two calendar delegates are separate types. Code that creates calendars must handle the
''' completion of the call it actually issued, or the result is never seen.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_new_calendar_15_2_69CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_new_calendar_15_2_69CompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_new_order_available_from_external_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_new_order_available_from_external_sourceCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_new_planned_work_order_batch_doneCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_new_planned_work_order_batch_doneCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_new_revision_warningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_new_revision_warningCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_odbc_RunThisSQL_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_odbc_RunThisSQL_dsCompletedEventArgs)


''' <summary>
''' The SF109 and SF110 material ordering delegates share a shape but not an args type. Each still
''' needs handlers with its own e declaration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_order_materials_SF109CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_order_materials_SF109CompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_order_materials_SF110CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_order_materials_SF110CompletedEventArgs)


''' <summary>
''' This suffixed SF110 delegate does not share handlers with the plain SF110 delegate above unless
''' e is widened. A handler that widens e must check the runtime type before reading from it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_order_materials_SF110_15_2_162CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_order_materials_SF110_15_2_162CompletedEventArgs)


''' <summary>
''' The two SF166 delegates, cancel_all_materials and material_reporting below, are separate. A
''' handler for one is never raised by the other's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_perform_SF166_cancel_all_materialsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_SF166_cancel_all_materialsCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_perform_SF166_material_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_SF166_material_reportingCompletedEventArgs)
