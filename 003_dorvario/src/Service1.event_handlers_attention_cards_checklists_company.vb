''' <summary>
''' Declares the completion-callback delegates for an XML web service client, one per remote
''' operation, each marked by its GeneratedCode attribute as produced by the wsdl tool. Every
''' delegate is a Sub taking the raising object as sender and an operation-specific args object as
''' e. Each args type's name is the delegate's name with EventHandler replaced by EventArgs: the
''' fensavo_get_card_data operation, for example, pairs fensavo_get_card_dataCompletedEventHandler
''' with fensavo_get_card_dataCompletedEventArgs. In the event-based pattern these names follow, a
''' handler of the matching delegate is attached to that operation's completed event and reads the
''' outcome from e when it runs. The delegates hold no state and impose no call order; this first
''' one serves fensavo_get_all_stop_reason_3_0_R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_3_0_RCompletedEventArgs)

''' <summary>
''' Each suffixed form of the stop-reason list operation has its own delegate bound to its own args
''' type. When a caller moves from one form to another, the declared type of the handler's second
''' parameter must be one that the new delegate accepts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_list_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_list_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_list_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_list_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_list_3_0_SCompletedEventArgs)

''' <summary>
''' The sender parameter is typed Object here as everywhere in this file. A handler that needs
''' members of the raising object has to cast it with DirectCast or TryCast first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_table_sizesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_table_sizesCompletedEventArgs)

''' <summary>
''' Because this is a Delegate Sub, several handlers can be combined into one invocation list. They
''' run in the order they were added, and an exception thrown by one stops the handlers after it
''' from running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_usersCompletedEventArgs)

''' <summary>
''' The Monitor-suffixed art description and art id callbacks are separate types even though their
''' signatures have the same shape. One handler method can serve both only if its parameters accept
''' both args types, for instance by declaring e As Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_art_desc_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_art_desc_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_art_id_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_art_id_MonitorCompletedEventArgs)

''' <summary>
''' Handlers for this and the other assembly callbacks can use VB relaxed delegate conversion and
''' omit both parameters when only completion matters. The args, and with them the operation's
''' result, are then unreachable inside the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_assigned_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_assigned_partsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_assigned_parts_with_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_assigned_parts_with_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_instructionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_instructionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_pdfCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_pdfCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_pdfsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_pdfsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_started_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_started_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_started_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_started_ordersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_assembly_started_orders_instructionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_started_orders_instructionsCompletedEventArgs)

''' <summary>
''' The attention callbacks from here on follow the same pattern. Because e is passed ByVal,
''' assigning a new object to e inside one handler does not change what the next combined handler
''' receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_KPICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_KPICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_KPI_slideCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_KPI_slideCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_graphics_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_graphics_viewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slide_show_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slide_show_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slide_show_order_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slide_show_order_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slide_type_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slide_type_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slide_type_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slide_type_list_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slides_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slides_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_slides_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_slides_list_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_symbol_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_symbol_typesCompletedEventArgs)

''' <summary>
''' The numeric suffix is part of the identifier, so the plain and suffixed symbol-type delegates
''' are distinct delegate types. A variable of one cannot be assigned directly to a variable of the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_symbol_types_16_1_25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_symbol_types_16_1_25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_symbolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_symbolsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_textCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_text_content_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_text_content_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_text_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_text_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_valid_start_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_valid_start_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_valid_start_date_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_valid_start_date_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_attention_webpageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_webpageCompletedEventArgs)

''' <summary>
''' Handlers of these types are attached with AddHandler or with a Handles clause on a WithEvents
''' field. RemoveHandler with AddressOf the same method detaches correctly. A lambda must be kept in
''' a variable and that same instance removed, because each lambda expression produces a delegate
''' that does not match the one added.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_automatic_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_automatic_stopreasonsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_availability_level_descriptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_availability_level_descriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_availability_statistics_16_1_75CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_availability_statistics_16_1_75CompletedEventArgs)

''' <summary>
''' VB identifiers are case-insensitive. This Machines delegate and the lowercase machines delegates
''' just below differ by more than letter case, but a new declaration that differed from an existing
''' one only in case would collide with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_available_Machines_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_Machines_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_available_dashboard_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_dashboard_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_available_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machinesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_available_machines_15_2_18CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machines_15_2_18CompletedEventArgs)

''' <summary>
''' These delegates are Public and declared outside any class, so they are visible to every project
''' that references this assembly. Renaming or removing one breaks those callers as well as code
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_fensavo_transactions_centralCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_fensavo_transactions_centralCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_fensavo_transactions_central_22_8_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_fensavo_transactions_central_22_8_0CompletedEventArgs)

''' <summary>
''' The batch info callbacks, including the Pyramid forms with different suffixes, each declare
''' their own args type. Code that reads results from e is therefore written per type rather than
''' once for the whole family.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_info_PyramidCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_info_PyramidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_info_Pyramid_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_info_Pyramid_15_2_161CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_info_Pyramid_16_1_25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_info_Pyramid_16_1_25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_info_genericCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_info_genericCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_batch_info_pre_scrap_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_batch_info_pre_scrap_reportingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_block_machine_stateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_block_machine_stateCompletedEventArgs)

''' <summary>
''' The bundle callbacks cover headers, lines and line work orders, the last in a general and a
''' machine-specific form. A caller waiting on several of them attaches a handler per operation and
''' must track for itself which have finished, since nothing here coordinates them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_bundle_headersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_bundle_headersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_bundle_line_work_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_bundle_line_work_ordersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_bundle_line_work_orders_on_specific_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_bundle_line_work_orders_on_specific_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_bundle_linesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_bundle_linesCompletedEventArgs)


''' <summary>
''' The calendar callbacks, like all delegates here, fix no thread of their own. Which thread a
''' handler runs on depends on how the raising code invokes it, so a handler that touches UI
''' controls should not assume the UI thread unless the caller guarantees it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_calendar_adjustmentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calendar_adjustmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_calendar_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calendar_scheduleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_calendar_template_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calendar_template_scheduleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_calendar_time_between_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calendar_time_between_datesCompletedEventArgs)

''' <summary>
''' The cancelled card number callbacks, by machine and date or using planned order, declare the
''' parameter names sender and e. A handler may use any names, because VB matches delegates by
''' parameter count and types only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cancelled_card_no_by_machine_and_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cancelled_card_no_by_machine_and_dateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cancelled_card_no_using_planned_order_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cancelled_card_no_using_planned_order_dsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_cycle_run_time_2_4_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_cycle_run_time_2_4_ACompletedEventArgs)

''' <summary>
''' Card data, history and number lookups each get their own completion type. A handler that updates
''' shared state from several of them must tolerate them arriving in any order, because no ordering
''' between separate operations is set here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_historyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_no_in_detail_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_no_in_detail_planningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_no_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_no_machineCompletedEventArgs)

''' <summary>
''' The card summary callbacks come in plain, letter-suffixed, location and running-order forms, and
''' the running-order form is split further into numbered variants. The delegate used must be the
''' one whose name matches the exact operation being called.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_3_0_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_locationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_locationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_running_order_eTouchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_running_order_eTouchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_running_order_eTouch_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_running_order_eTouch_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_card_summary_running_order_eTouch_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_card_summary_running_order_eTouch_3CompletedEventArgs)

''' <summary>
''' The category overview family has seven variants counting the client forms. Their names differ
''' only in trailing suffixes, so a mismatch between handler type and called operation is easy to
''' make.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_15_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_15_2_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_client_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_client_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_client_3_0_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_client_3_0_OCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_cat_overview_client_3_0_O_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cat_overview_client_3_0_O_2CompletedEventArgs)

''' <summary>
''' The certificate callbacks cover data selection, head, lines for a certificate and the full list.
''' Each delegate is stateless, so one handler method can be attached to many raising objects at
''' once and use sender to tell them apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_certificate_data_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_certificate_data_selectionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_certificate_headCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_certificate_headCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_certificate_lines_for_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_certificate_lines_for_certificateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_certificatesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_certificatesCompletedEventArgs)

''' <summary>
''' When one handler is shared between checklist operations such as head row and lines, it needs a
''' parameter type for e that both args types convert to, such as Object. It must then test the
''' runtime type before reading any results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklist_head_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_head_rowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklist_header_pdfCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_header_pdfCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklist_linesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_linesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklist_lines_checklist_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_lines_checklist_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_checklist_queriesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_queriesCompletedEventArgs)

''' <summary>
''' These are Sub delegates, so a handler cannot hand a value back to the raising code through a
''' return value. Anything it produces has to be stored elsewhere by the handler itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_client_page_name_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_client_page_name_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_client_stop_chartCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_client_stop_chartCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_coil_wo_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_coil_wo_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_collation_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_collation_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_collector_messageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_collector_messageCompletedEventArgs)


''' <summary>
''' The company callbacks start here and run to the end of the file. The buffered, data, list and
''' name variants each have their own args type, even where the names look alike.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_bufferedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_email_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_email_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_email_list_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_email_list_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_list_16_1_38CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_list_16_1_38CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_list_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_list_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_nameCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_nameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_printersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_printersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_running_work_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_running_work_ordersCompletedEventArgs)

''' <summary>
''' The scrap callbacks number eight, from the two-digit and dotted-number suffixed forms through
''' the central and queue length forms. As in the other families, the digits are simply part of each
''' type's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrapCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap_16_1_113CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap_16_1_113CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap_16_1_79CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap_16_1_79CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap_16_1_81CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap_16_1_81CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap_centralCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap_centralCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_scrap_queue_length_centralCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_scrap_queue_length_centralCompletedEventArgs)

''' <summary>
''' Settings, translation, status and system language callbacks are single-purpose delegates. The
''' translation one has a suffixed sibling with a separate args type right after it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_specific_translationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_specific_translationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_specific_translation_16_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_specific_translation_16_1_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_system_languageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_system_languageCompletedEventArgs)

''' <summary>
''' The internal activities, print job and report runner callbacks each have a plain form, and two
''' of them also have a form with the same trailing digits. Sharing a suffix does not make those two
''' types interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_with_internal_activitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_with_internal_activitiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_with_internal_activities_15_2_156CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_with_internal_activities_15_2_156CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_with_print_jobCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_with_print_jobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_with_report_runnerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_with_report_runnerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_company_with_report_runner_15_2_156CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_company_with_report_runner_15_2_156CompletedEventArgs)

''' <summary>
''' A delegate added here by hand should keep the same shape, sender As Object plus a matching args
''' type, so that it fits the pattern. Hand edits to this file are lost if it is generated again
''' from the service description.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_conditionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_conditionCompletedEventArgs)

''' <summary>
''' This last delegate describes the handler signature for the connection string operation and does
''' no work itself. Any checking of the returned value belongs in the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_connection_stringCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_connection_stringCompletedEventArgs)
