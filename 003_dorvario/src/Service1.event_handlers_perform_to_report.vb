' Declares one public delegate type for the completion notification of each web service operation
' named in it. Each delegate takes the raising object and an arguments object whose type carries
' the same operation name. An event declared with one of these delegates lets callers attach a
' handler that runs when the matching operation finishes, and the handler reads the outcome from
' the arguments object. Every delegate has the same two-parameter shape and differs from the
' others only in its arguments type. The single exception is the recreate-history-per-day
' delegate, which takes the general AsyncCompletedEventArgs, so that operation hands its handlers
' no operation-specific arguments type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    ''' <summary>
    ''' The GeneratedCodeAttribute names the producing tool, and analyzers and coverage tools
    ''' commonly use it to treat the type as generated and leave it out of their reports. The sender
    ''' parameter is typed Object, so a handler that needs the raising object must cast it to the
    ''' expected type first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_SF166_material_reporting_16_1_126CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_SF166_material_reporting_16_1_126CompletedEventArgs)
    
    ''' <summary>
    ''' Delegates are multicast, so several handlers can be attached to one event built on this
    ''' type. They run one after another in the order they were attached. If one of them throws, the
    ''' handlers attached after it do not run in that invocation, and the exception passes to the
    ''' code that raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_SF166_material_reporting_16_1_24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_SF166_material_reporting_16_1_24CompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate declared here is a separate type, even where two signatures look alike. An
    ''' instance of one cannot be assigned to a variable of another. A handler is bound with
    ''' AddressOf, which checks the method against this delegate's parameter list when the code is
    ''' compiled, not at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_SF170CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_SF170CompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic relaxed delegate conversion lets AddressOf bind a method that omits both
    ''' parameters, or one whose parameter types are wider, to this delegate. A handler with no
    ''' parameters still runs on completion but cannot see the arguments object, so it cannot tell
    ''' success from failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_material_outtake_by_card_no_16_1_111CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_material_outtake_by_card_no_16_1_111CompletedEventArgs)
    
    ''' <summary>
    ''' Both parameters are ByVal, so a handler gets its own copy of each reference. Assigning a new
    ''' object to e inside a handler does not change what later handlers receive. Changes made
    ''' through e to a mutable arguments object are still seen by every handler that runs after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_material_outtake_by_card_no_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_material_outtake_by_card_no_16_1_118CompletedEventArgs)
    
    ''' <summary>
    ''' Because the arguments type carries the operation name, a handler written for one of these
    ''' outtake notifications does not bind to the neighbouring ones, which share the stem but have
    ''' different arguments types. It can serve several of them only if its second parameter is
    ''' declared as a type that every one of their arguments types converts to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_material_outtake_by_card_no_21_8_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_material_outtake_by_card_no_21_8_1CompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a delegate is synchronous. Every attached handler runs on whichever thread raises
    ''' the event, and the raiser waits until all of them return. A slow handler here therefore
    ''' delays both the handlers after it and the code that raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_performance_monitor_get_sql_loadCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_performance_monitor_get_sql_loadCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate shape does not show whether the operation returns data or only changes
    ''' something. What a handler can read depends wholly on the members of the paired arguments
    ''' class, so check that class before relying on any result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_performance_monitor_get_sql_unused_indexesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_performance_monitor_get_sql_unused_indexesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_pj_test_loggingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_pj_test_loggingCompletedEventArgs)
    
    ''' <summary>
    ''' Raising an event through RaiseEvent when no handler is attached does nothing in Visual
    ''' Basic. Calling Invoke directly on a delegate variable that is Nothing throws
    ''' NullReferenceException, so code that holds these delegates in fields must test for Nothing
    ''' first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_pj_ws_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_pj_ws_templateCompletedEventArgs)
    
    ''' <summary>
    ''' Attaching the same method twice with AddHandler makes it run twice per completion.
    ''' RemoveHandler with the same AddressOf removes one occurrence at a time. Removing a method
    ''' that was never attached has no effect and raises no error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_planned_order_cavitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_planned_order_cavitiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_print_SF169_documentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_print_SF169_documentsCompletedEventArgs)
    
    ''' <summary>
    ''' A handler added as a lambda can only be removed through the same delegate instance. A second
    ''' lambda with an identical body is a different instance, so keep the instance in a variable if
    ''' the handler must be detached later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_print_green_cardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_print_green_cardCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_print_pyramid_pallet_flag_via_wsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_print_pyramid_pallet_flag_via_wsCompletedEventArgs)
    
    ''' <summary>
    ''' When the raising thread is not the user interface thread, a handler that updates controls
    ''' must marshal back to that thread itself. This delegate does no thread switching of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_print_scheduled_reportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_print_scheduled_reportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_print_sf161_documentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_print_sf161_documentsCompletedEventArgs)
    
    ''' <summary>
    ''' Being Public and declared at namespace level, this delegate can be used by any assembly that
    ''' references this one. Changing its parameter list breaks every event declaration and every
    ''' handler method in those assemblies that bind to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_production_reportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_production_reportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_pyramid_materials_wsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_pyramid_materials_wsCompletedEventArgs)
    
    ''' <summary>
    ''' The handler receives only what the arguments object carries. State a caller needs to match a
    ''' completion to the call that caused it must travel in that object or be captured by the
    ''' handler itself, for example in a lambda closure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_queue_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_queue_sqlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_quick_touch_get_generic_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_quick_touch_get_generic_stop_reasonsCompletedEventArgs)
    
    ''' <summary>
    ''' The machine, stop-reason and machine-bound stop-reason notifications each have their own
    ''' delegate and arguments type. A handler meant for all of them needs either separate methods
    ''' or a parameter type that all of their arguments types convert to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_quick_touch_get_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_quick_touch_get_machinesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_quick_touch_get_stop_reasons_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_quick_touch_get_stop_reasons_by_machineCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_quicktouch_get_machine_bound_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_quicktouch_get_machine_bound_stop_reason_listCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers attached to an event hold a reference to their target object, so that object stays
    ''' reachable for as long as the event source does. Detach instance handlers with RemoveHandler
    ''' when the listening object is finished with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recalc_card_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_recalc_card_statisticsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recalc_card_statistics_by_porderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_recalc_card_statistics_by_porderCompletedEventArgs)
    
    ''' <summary>
    ''' The receive-data notifications that follow are separate delegate types, one for each
    ''' operation name. Subscribing to one of them has no effect on the others, so a caller that
    ''' starts several of these operations must attach a handler to each event it wants to hear
    ''' from.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_dataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_16_1_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_16_1_14CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_16_1_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_16_1_19CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_16_1_63CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_16_1_63CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_16_1_70CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_16_1_70CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_16_1_98CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_16_1_98CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_3_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_3_0_SCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_data_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_data_datasetCompletedEventArgs)
    
    ''' <summary>
    ''' Good-quantity notifications follow the same pattern. The declared shape does not force a
    ''' handler to inspect e at all, so a handler that must detect failure has to read the failure
    ''' information the arguments class exposes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qtyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_15_2_161CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_16_1_112CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_16_1_112CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_16_1_81CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_16_1_81CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_2_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_2_3CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_2_6CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_good_qty_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_good_qty_by_p_orderCompletedEventArgs)
    
    ''' <summary>
    ''' Each scrap-reporting notification below has its own arguments type, including the variants
    ''' with a letter suffix and the one ending in _temp. They all keep the same (sender, e) order,
    ''' which Visual Basic Handles clauses and AddHandler both rely on when binding a handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrapCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_15_2_161CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_16_1_112CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_16_1_112CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_16_1_112_tempCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_16_1_112_tempCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_16_1_76CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_16_1_76CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_16_1_80CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_16_1_80CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_2_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_2_3CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_2_3_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_2_3_HCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_3_0_ACompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_receive_scrap_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_receive_scrap_3_0_BCompletedEventArgs)
    
    ''' <summary>
    ''' Recompile and recreate notifications keep the same (Object, args) shape as the data
    ''' notifications. A single generic logging handler can therefore be bound to all of them
    ''' through relaxed conversion only by declaring its second parameter as a type that every one
    ''' of their arguments types converts to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recompile_monitor_viewsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_recompile_monitor_viewsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recreate_calendarCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_recreate_calendarCompletedEventArgs)
    
    ''' <summary>
    ''' This is the only delegate here whose second parameter is
    ''' System.ComponentModel.AsyncCompletedEventArgs itself, so its handlers get no
    ''' operation-specific arguments type. They can read Error, which is Nothing unless the
    ''' operation failed, Cancelled, which is True if it was cancelled, and UserState, whatever
    ''' state object the raiser placed in the arguments. They should check Error and Cancelled
    ''' before treating the operation as done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recreate_history_per_day_asynchCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' From here the notifications go back to operation-specific arguments types. A handler written
    ''' against the plain AsyncCompletedEventArgs delegate above cannot be bound to these with
    ''' AddressOf unless their arguments types convert to AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_refresh_internal_activity_pdf_referenceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_refresh_internal_activity_pdf_referenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_devexpress_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_devexpress_report_layoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_material_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_material_erp_transferCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_message_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_message_typeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_old_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_old_schedulesCompletedEventArgs)
    
    ''' <summary>
    ''' The remove-operation notifications carry their outcome in their own arguments classes. If a
    ''' caller removes an item and then acts on that removal, the follow-up work belongs inside the
    ''' handler, because the notification is what signals that the operation has finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_order_from_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_order_from_planningCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_pallet_flag_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_pallet_flag_erp_transferCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_part_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_part_typeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_sap_idoc_bad_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_sap_idoc_bad_reportingsCompletedEventArgs)
    
    ''' <summary>
    ''' Report notifications are grouped by stem, with one delegate for each full name. Two handlers
    ''' for related names, such as the KPI and MDT variants, must be declared against their own
    ''' arguments types, even if a caller processes the results in the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_KPI_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_KPI_2_6_BCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDTCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDTCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDT_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDT_2_6_ICompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDT_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDT_insertCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDT_insert_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDT_insert_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDT_insert_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDT_insert_2_6_CCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MDT_insert_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MDT_insert_2_6_ICompletedEventArgs)
    
    ''' <summary>
    ''' The MTBF notification family mirrors the MDT family above it, one delegate for each name.
    ''' Keep handler pairs in step when one family's arguments class changes, because nothing here
    ''' ties the two families together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBFCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBF_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBF_2_6_ICompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBF_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBF_insertCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBF_insert_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBF_insert_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBF_insert_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBF_insert_2_6_CCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_MTBF_insert_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_MTBF_insert_2_6_ICompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_SF61_target_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_SF61_target_qtyCompletedEventArgs)
    
    ''' <summary>
    ''' TAK data notifications are the largest group here. Each plain, employee-insert, insert and
    ''' insert-table name has its own delegate, so a subscriber that has to wait until several of
    ''' these operations are done must count completions itself across the separate events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_16_1_124CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_16_1_124CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_16_1_13CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_16_1_13CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_16_1_87CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_16_1_87CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_21_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_21_3_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_3_0_MCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_3_0_NCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_employee_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_employee_insertCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_employee_insert_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_employee_insert_16_1_44CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_15_2_69CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_15_2_69CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_16_1_30CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_16_1_30CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_16_1_44CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_16_1_78CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_16_1_78CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_20_0_16CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_20_0_16CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_20_0_17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_20_0_17CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_20_0_18CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_20_0_18CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_21_11_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_21_11_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_3_0_MCompletedEventArgs)
    
    ''' <summary>
    ''' The insert-table notifications share numeric suffixes with the insert notifications above.
    ''' They are still distinct delegate and arguments types, and binding a handler to one never
    ''' subscribes it to the other with the matching suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_table_16_1_78CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_table_16_1_78CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_table_20_0_16CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_table_20_0_16CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_table_20_0_17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_table_20_0_17CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_table_20_0_18CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_table_20_0_18CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_insert_table_21_11_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_insert_table_21_11_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_TAK_data_pivot_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_TAK_data_pivot_graphCompletedEventArgs)
    
    ''' <summary>
    ''' Availability, cavity-reduction and consumption-tool report notifications each come as a
    ''' plain name and one or more suffixed names. A handler must be attached to the exact event
    ''' whose name matches the operation that was started, or it will never run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_availabilityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_availabilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_availability_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_availability_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_cavity_reduction_in_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_cavity_reduction_in_toolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_consumption_tool_analysis_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_consumption_tool_analysis_3_0_ACompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_consumption_tool_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_consumption_tool_listCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_consumption_tool_list_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_consumption_tool_list_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_consumption_tool_setup_instructionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_consumption_tool_setup_instructionCompletedEventArgs)
    
    ''' <summary>
    ''' Deviation-statistics and dynamics notifications follow the same rule. The sender argument is
    ''' the only link back to the raising object, and it arrives as Object whatever the event, so
    ''' handlers shared across sources must check its runtime type before casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_deviation_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_deviation_statisticsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_deviation_statistics_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_deviation_statistics_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_dynamics_material_outtakeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_dynamics_material_outtakeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_dynamics_opCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_dynamics_opCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_dynamics_op_16_1_117CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_dynamics_op_16_1_117CompletedEventArgs)
    
    ''' <summary>
    ''' The follow-up production, scrap and run notifications end in different suffixes, and each
    ''' binds only to its own arguments type. If one follow-up report is moved to a different
    ''' operation, the subscribing code must switch to that operation's delegate and arguments type
    ''' as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_prod_tot_scrap_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_prod_tot_scrap_timeCompletedEventArgs)
    
    ''' <summary>
    ''' The setup-per-week notifications are two separate types. If a handler throws here, the
    ''' exception passes to the code that raised the event, so handlers that must not disturb the
    ''' raiser should catch their own exceptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_setup_per_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_setup_per_weekCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_setup_per_week_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_setup_per_week_2_6_ICompletedEventArgs)
    
    ''' <summary>
    ''' The stop-time follow-up notifications close the file, again one delegate for each name.
    ''' Adding a notification for a new operation means declaring both a new delegate here and its
    ''' matching arguments class, keeping the (Object, args) shape so existing event-wiring code
    ''' accepts it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_stop_time_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_stop_time_15_2_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_stop_time_2_3_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_stop_time_2_3_DCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_stop_time_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_stop_time_3_0_CCompletedEventArgs)
    
    ''' <summary>
    ''' As with every delegate here, an event on this type can stay without handlers. Raising it
    ''' then through RaiseEvent does nothing, and the operation's outcome is simply never seen by
    ''' the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_report_follow_up_stop_time_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_follow_up_stop_time_3_0_NCompletedEventArgs)
    
End Namespace
