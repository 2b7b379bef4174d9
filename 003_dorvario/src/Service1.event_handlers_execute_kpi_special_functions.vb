''' <summary>
''' Declares public delegate types that fix the signature a method must have to handle the
''' completion of each named asynchronous operation, from exec_async_sql through the
''' get_all_stop_reason variants. Every delegate takes an Object sender and a ByVal event-args
''' object, which is the usual .NET event shape, and each carries a GeneratedCode attribute naming
''' the wsdl tool. exec_async_sql and execute_json_out take plain AsyncCompletedEventArgs, so their
''' handlers learn only whether the call failed or was cancelled. Every other delegate takes an args
''' type named after its own operation, and that object is the only channel through which a result
''' can reach the handler. The types share no state and need no call order, and nothing runs until a
''' matching method is attached with AddressOf or a lambda and the delegate is invoked.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_exec_async_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Apart from the sender, the handler receives only e, typed as the args class of
''' execute_datasource_ds. Anything that operation reports on completion is therefore read from e,
''' and a method written for another operation's args type does not fit this signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_datasource_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_datasource_dsCompletedEventArgs)

''' <summary>
''' execute_json gets its own args type, while execute_json_out, declared next, gets plain
''' AsyncCompletedEventArgs. Moving a handler between the two means changing its e parameter, and
''' only the execute_json handler has an operation-specific args object to read from.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_jsonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_jsonCompletedEventArgs)

''' <summary>
''' Like exec_async_sql, this handler receives plain AsyncCompletedEventArgs, so Error, Cancelled
''' and UserState are all it can read. Check Error before treating the call as successful. Because
''' the two signatures are identical, one method can be attached to both, yet the delegate types
''' stay distinct. An instance of one cannot be cast to the other and must be rewrapped, for example
''' New fensavo_execute_json_outCompletedEventHandler(AddressOf d.Invoke).
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_json_outCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The six execute_sql_overview delegates, from this one through the _text form, share one shape,
''' but each names a different args class. Switching a handler from one form to another therefore
''' requires retyping its e parameter to the args class of the new form.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overview_16_1_55CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overview_16_1_55CompletedEventArgs)

''' <summary>
''' Because e is passed ByVal, assigning a new object to e inside a handler changes only the
''' handler's local reference. The args object itself is still the one every other attached handler
''' receives, so any settable member changed by one handler is seen by the handlers that run after
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overview_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overview_record_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overview_record_no_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overview_record_no_3_0_RCompletedEventArgs)

''' <summary>
''' sender is typed Object, so a handler that needs the raising object must cast it. TryCast yields
''' Nothing when the object is of another type, while DirectCast throws InvalidCastException. This
''' matters when one handler is shared across several of these delegates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overview_record_no_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overview_record_no_3_0_TCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_overview_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_overview_textCompletedEventArgs)

''' <summary>
''' VB relaxed delegate conversion lets a method with parameters (sender As Object, e As Object) be
''' attached with AddressOf to this and every other delegate here, because every args type widens to
''' Object. Such a catch-all handler loses typed access to e until it casts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_query_for_headersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_query_for_headersCompletedEventArgs)

''' <summary>
''' execute_sql_with_tags and the two suffixed forms below it are three separate delegate types with
''' three separate args types. Match each handler to the exact operation it was written for, not to
''' the shared prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_with_tagsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_with_tagsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_with_tags_15_2_145CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_with_tags_15_2_145CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_execute_sql_with_tags_16_1_54CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_sql_with_tags_16_1_54CompletedEventArgs)

''' <summary>
''' Relaxed delegate conversion also accepts a Sub with no parameters at all, so AddressOf on a
''' parameterless method compiles against this signature. Such a handler can react to completion but
''' cannot see the sender or read anything from e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_export_active_sfCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_export_active_sfCompletedEventArgs)

''' <summary>
''' export_part_info, export_part_info_org and export_part_info_test each declare their own args
''' type. Their results are read through three different classes, and handlers written for one of
''' them do not fit the other two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_export_part_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_export_part_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_export_part_info_orgCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_export_part_info_orgCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_export_part_info_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_export_part_info_testCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_fetch_SF334_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_fetch_SF334_infoCompletedEventArgs)

''' <summary>
''' Every delegate here is multicast. With handlers H1 then H2 combined on one instance, an invoke
''' runs H1 first and H2 second. If H1 throws, H2 does not run for that completion, and the
''' exception reaches whoever invoked the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_find_and_update_last_pallet_flag_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_find_and_update_last_pallet_flag_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_finish_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_finish_activityCompletedEventArgs)

''' <summary>
''' finish_up_synch and finish_up_sys_text_synch, declared next, have distinct args types. Handlers
''' on one multicast instance run one after another on the invoking thread, so a slow handler here
''' delays every handler attached after it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_finish_up_synchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_finish_up_synchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_finish_up_sys_text_synchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_finish_up_sys_text_synchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_force_delete_detail_planning_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_force_delete_detail_planning_rowCompletedEventArgs)

''' <summary>
''' To detach a lambda later, keep the delegate instance in a variable and pass that variable to
''' RemoveHandler. Writing the same lambda again creates a new instance that does not compare equal,
''' so the removal does nothing and the original handler keeps running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_force_monitor_transfer_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_force_monitor_transfer_by_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_freight_bill_export_valraroCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_freight_bill_export_valraroCompletedEventArgs)

''' <summary>
''' get_10_minute_server_status here and get_5_minute_server_status just below use different args
''' types. A single status handler for both has to take e as a common type such as Object and branch
''' on its runtime type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_10_minute_server_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_10_minute_server_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_5_minute_server_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_5_minute_server_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Cycle_Time_Running_OrderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Cycle_Time_Running_OrderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_EAN_Code_Verified_StatusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_EAN_Code_Verified_StatusCompletedEventArgs)

''' <summary>
''' Attaching the same method twice makes it run twice per invoke. One RemoveHandler removes only
''' the last matching entry, so with two attachments and one removal the method still runs once.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_EECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_EECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_EE_2_3_LCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_EE_2_3_LCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_EndTimeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_EndTimeCompletedEventArgs)

''' <summary>
''' The six get_GT delegates, from machine_1_to_4 through tabular_diagrams, each take a different
''' args type, including the _info forms of the first two machine groups. A handler written for the
''' plain form cannot be reused for its _info counterpart without retyping e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_machine_1_to_4CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_machine_1_to_4CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_machine_1_to_4_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_machine_1_to_4_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_machine_5_and_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_machine_5_and_6CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_machine_5_and_6_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_machine_5_and_6_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_machine_7_8_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_machine_7_8_9CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_GT_tabular_diagramsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_GT_tabular_diagramsCompletedEventArgs)

''' <summary>
''' get_KPI and its five variants down to get_KPI_2_6_C are six distinct delegate types, each with
''' its own args class. Only the suffix separates them, so check the full type name when writing a
''' handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_2_6CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_2_6_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_2_6_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_2_6_A_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_2_6_A_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_2_6_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_2_6_CCompletedEventArgs)

''' <summary>
''' The level delegates are five separate types with five separate args classes: get_KPI_A_level,
''' B_level and C_level here, plus process_level and stakeholder_level further down. A handler
''' shared among them must accept e as a type that all five widen to, such as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_A_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_A_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_B_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_B_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_C_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_C_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_by_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_by_codeCompletedEventArgs)

''' <summary>
''' get_KPI_dates, get_KPI_group_dates and get_KPI_type_dates are separate types. Combining
''' instances of two different delegate types with Delegate.Combine throws ArgumentException, even
''' when the signatures look alike, so each operation keeps its own handler chain.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_datesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_daughterCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_daughterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_daughter_2_6_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_daughter_2_6_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_group_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_group_datesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_groupsCompletedEventArgs)

''' <summary>
''' get_KPI_list and get_KPI_list_2_6_C differ only in their args type, as do the get_KPI_daughter
''' pair above, so neither pair can share a strongly typed handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_list_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_list_2_6_CCompletedEventArgs)

''' <summary>
''' The three get_KPI_overview delegates take three different args types. To reuse logic across
''' them, put the logic in an ordinary method that takes the extracted values, and call that method
''' from three thin handlers, one per signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_overview_2_4_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_overview_2_4_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_overview_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_overview_2_6_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_process_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_process_levelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_stakeholder_levelCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_stakeholder_levelCompletedEventArgs)

''' <summary>
''' get_KPI_trend and get_KPI_trend_2_6_B name different args classes, so code that reads one trend
''' result does not compile against the other's e without change.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_trendCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_trendCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_trend_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_trend_2_6_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_type_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_type_datesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_KPI_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_KPI_typesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Margin_Intervals_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Margin_Intervals_MonitorCompletedEventArgs)

''' <summary>
''' get_Monitor_SF174_tool_status here and get_SF174_tool_status further down are separate delegates
''' with separate args types, even though both names end in SF174_tool_status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Monitor_SF174_tool_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Monitor_SF174_tool_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Monitor_TO_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Monitor_TO_textCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_OPE_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_OPE_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_PartList_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_PartList_MonitorCompletedEventArgs)

''' <summary>
''' get_PartNo_Planning and get_PartNo_Planning_2 each get their own args type, so a handler for one
''' is not a drop-in handler for the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_PartNo_PlanningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_PartNo_PlanningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_PartNo_Planning_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_PartNo_Planning_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_Pyramid_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_Pyramid_dateCompletedEventArgs)

''' <summary>
''' get_SF113_data and get_SF113_data_fensavo are separate operations, and a handler for one cannot
''' be attached to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF113_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF113_dataCompletedEventArgs)

''' <summary>
''' A variable of this type, like any delegate variable, starts as Nothing, and calling Invoke on it
''' then throws NullReferenceException. RaiseEvent on an event declared with this type does nothing
''' when no handler is attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF113_data_fensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF113_data_fensavoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF115_or_SF116_recalc_unit_20_1_4CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF115_or_SF116_recalc_unit_20_1_4CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF120_woCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF120_woCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF129_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF129_textsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF133_alarms_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF133_alarms_by_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF134_alarms_by_line_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF134_alarms_by_line_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF138_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF138_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF144_instructionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF144_instructionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF158_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF158_valueCompletedEventArgs)

''' <summary>
''' get_SF166_batch_info_Pyramid and get_SF166_material_list share a prefix but not an args type, so
''' their handlers are written separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF166_batch_info_PyramidCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF166_batch_info_PyramidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF166_material_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF166_material_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF16_OPE_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF16_OPE_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF174_tool_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF174_tool_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF187_cavity_count_from_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF187_cavity_count_from_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF199_suggested_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF199_suggested_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF203_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF203_summaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF240_alternativesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF240_alternativesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF242_tool_IDCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF242_tool_IDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF244_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF244_dataCompletedEventArgs)

''' <summary>
''' get_SF247_data_by_flag_ID and get_SF247_grid_data take different args classes, so a handler for
''' one cannot read the other's result without retyping e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF247_data_by_flag_IDCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF247_data_by_flag_IDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF247_grid_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF247_grid_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF270_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF270_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF287_man_factor_previous_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF287_man_factor_previous_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF288_infotextCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF288_infotextCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF292_stopcode_21_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF292_stopcode_21_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF34_TextCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF34_TextCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF37_scrap_informationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF37_scrap_informationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF41_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF41_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF90_and_Monitor_card_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF90_and_Monitor_card_infoCompletedEventArgs)

''' <summary>
''' A lambda such as Sub(s, e) assigned to this type gets its parameter types inferred from the
''' delegate. e is then typed as the args class of get_SF_translations, with no cast needed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_SF_translationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_SF_translationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_StopCode_HelpTextCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_StopCode_HelpTextCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_WISE_machine_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_WISE_machine_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_a_colorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_a_colorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_acknowledged_alarms_for_machine_by_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_acknowledged_alarms_for_machine_by_userCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_active_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_active_alarmCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_active_employeesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_active_employeesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_active_internal_activity_of_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_active_internal_activity_of_typeCompletedEventArgs)

''' <summary>
''' The GeneratedCode attribute on each declaration lets code-analysis tools recognise these types
''' as produced by the wsdl tool. It has no effect on how the delegates are invoked or combined.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_activities_data_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_activities_data_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_activities_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_activities_with_timestampCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_activity_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_activity_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_adjusted_date_buffered_and_unbuffered_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_adjusted_date_buffered_and_unbuffered_testCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_agv_monitor_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_agv_monitor_reportingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_buffer_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_buffer_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_company_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_listsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_listsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_machine_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_machine_bufferedCompletedEventArgs)

''' <summary>
''' get_all_machine_erp_resources and its _16_1_100 form are two distinct types with two args
''' classes, so attach each handler to the form whose operation it serves.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_machine_erp_resourcesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_machine_erp_resourcesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_machine_erp_resources_16_1_100CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_machine_erp_resources_16_1_100CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_part_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_part_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_planned_work_order_materialsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_planned_work_order_materialsCompletedEventArgs)

''' <summary>
''' get_all_stop_reason and its three suffixed forms, which close the list, are four distinct types
''' with four args classes. A handler must match the exact form whose completion it handles, unless
''' it takes e as Object and casts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_15_2_37CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_16_1_28CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_16_1_28CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_get_all_stop_reason_2_4_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_all_stop_reason_2_4_ACompletedEventArgs)
