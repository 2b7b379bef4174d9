' Declares the completion-callback delegate types for the asynchronous calls of a SOAP web-service
' client proxy, one delegate per remote operation, covering report queries, buffer resets, retried
' transfers and save operations. Each delegate fixes the signature a handler needs in order to
' subscribe to the matching Completed event: the raising object, plus an arguments object
' describing that one finished call. Most operations pair with an arguments type of their own.
' Seven buffer resets use the framework's plain AsyncCompletedEventArgs, which carries error,
' cancellation and user-state data but no result. The delegates hold no state and need no call
' order; when each handler runs depends only on when the proxy raises the event. Option Strict Off
' at the top allows implicit narrowing and late binding in this file, so a type mismatch in code
' added here appears at run time, not at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The attribute only records that a code generator produced this declaration. It changes nothing
''' at run time, but analyzers and coverage tools commonly use it to leave the member out of their
''' reports. Every delegate below carries the same marker.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_16_1_67CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_16_1_67CompletedEventArgs)

''' <summary>
''' A method can handle this event if its second parameter accepts this operation's arguments type.
''' VB's relaxed delegate conversion also lets AddressOf bind a method that omits both parameters,
''' when the handler needs neither the sender nor the arguments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_20_0_23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_20_0_23CompletedEventArgs)

''' <summary>
''' Events built on these delegates are multicast. Every handler added with AddHandler runs in turn,
''' in the order it was added, on the thread raising the event. If one handler throws, the handlers
''' after it do not run and the exception goes back to the raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_2_6_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_2_6_GCompletedEventArgs)

''' <summary>
''' The sender parameter is typed Object by .NET event convention, so a handler that needs the proxy
''' must cast it with DirectCast or TryCast. Under Option Strict Off, as set here, calling members
''' on sender directly would also compile, binding late and failing only at run time if the member
''' is absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_3_0_CCompletedEventArgs)

''' <summary>
''' Both parameters are passed ByVal. A handler that assigns a new object to e changes only its own
''' copy of the reference. Changes made through e to the object's members are seen by every handler
''' that runs after it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_selectionCompletedEventArgs)

''' <summary>
''' Because the delegate is a Sub, a handler has no return path to the code that raises the event.
''' Anything a handler must hand back has to travel through objects it can reach, such as members of
''' e or of sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_totalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_totalCompletedEventArgs)

''' <summary>
''' Option Explicit On, set at the top, makes every local in this file need a declaration. A
''' misspelt variable name is therefore a compile error rather than a new, silently created Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_stopreason_analys_total_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_stopreason_analys_total_selectionCompletedEventArgs)

''' <summary>
''' The five time-axis analysis delegates, from here down to the _new one, are independent types.
''' Subscribing a handler to one of their events never subscribes it to the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_axis_analysisCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_axis_analysisCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_axis_analysis_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_axis_analysis_15_2_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_axis_analysis_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_axis_analysis_2_6_HCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_axis_analysis_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_axis_analysis_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_axis_analysis_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_axis_analysis_newCompletedEventArgs)

''' <summary>
''' From here the time-per-stop-reason delegates split into a plain pair, a graph group of five and
''' a list group of eight, each with its own arguments type. A handler meant for the whole family
''' needs one method per arguments type, or a parameter of a base type common to them if one exists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_2_6_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_2_6_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_graphCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_graphCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_graph_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_graph_15_2_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_graph_16_1_30CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_graph_16_1_30CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_graph_16_1_31CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_graph_16_1_31CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_graph_3_0_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_graph_3_0_HCompletedEventArgs)

''' <summary>
''' The list group of eight starts here. Wiring all of them to one form means eight separate
''' AddHandler statements, because each event keeps its own invocation list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_16_1_106CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_16_1_106CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_24_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_24_7_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_2_6_HCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_3_0_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_3_0_GCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_3_0_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_3_0_HCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_time_per_stopreason_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_time_per_stopreason_list_3_0_NCompletedEventArgs)

''' <summary>
''' The three batch-unit delegates follow the same pattern. A handler that only records that a call
''' finished can be written once as a parameterless Sub and bound with AddressOf to all three,
''' because relaxed delegate conversion drops the unused parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_to_object_batch_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_to_object_batch_unitsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_to_object_batch_units_15_2_147CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_to_object_batch_units_15_2_147CompletedEventArgs)

''' <summary>
''' A proxy field declared WithEvents, together with a method that has a Handles clause, is the
''' compact alternative to AddHandler. The Handles clause is checked against this delegate's
''' signature when the code compiles.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_to_object_batch_units_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_to_object_batch_units_3_0_SCompletedEventArgs)

''' <summary>
''' Six tool-list delegates start here. RemoveHandler must name the same method on the same target
''' object that was passed to AddHandler. Otherwise nothing is removed, no error is raised, and the
''' handler keeps running on each completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_list_15_2_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_list_15_2_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_list_15_2_169CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_list_15_2_169CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_list_16_1_113CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_list_16_1_113CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_list_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_list_3_0_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_report_tool_list_3_0_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_report_tool_list_3_0_GCompletedEventArgs)

''' <summary>
''' The delegate holds a reference to the handler's target object, so attaching a handler keeps that
''' object reachable for as long as the event source is. Detach the handler when its owner is
''' disposed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reporting_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reporting_historyCompletedEventArgs)

''' <summary>
''' This reset of all buffers has an arguments type of its own. Its handler must take that type,
''' unlike the seven single-buffer resets below, which use the framework's plain arguments type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_all_buffersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_all_buffersCompletedEventArgs)

''' <summary>
''' This reset and six others below take AsyncCompletedEventArgs itself, which has no Result
''' property. The handler can learn only whether the call failed (Error), whether it was cancelled
''' (Cancelled) and which call it was (UserState).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_company_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_create_card_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_create_card_statisticsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_cycle_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_cycle_timeCompletedEventArgs)

''' <summary>
''' This delegate has exactly the same parameter types as the one for reset_company_buffer. One
''' handler method can therefore serve this event, that one and the other five plain-argument
''' resets. The arguments do not name the operation, so calls must be told apart through UserState
''' or through separate AddressOf targets.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_internal_activity_selection_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Check e.Error before acting on a completion. A non-Nothing Error means the remote reset did not
''' finish normally, and the completion is still delivered in that case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_machine_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' AsyncCompletedEventArgs.RaiseExceptionIfNecessary throws a TargetInvocationException wrapping
''' Error when the call failed, and an InvalidOperationException when it was cancelled. Calling it
''' first lets a handler use an ordinary Try/Catch instead of testing both properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_machine_status_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_object_status_at_workorder_startCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_object_status_at_workorder_startCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_own_counter_at_MachineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_own_counter_at_MachineCompletedEventArgs)

''' <summary>
''' The part-buffer reset reports through the plain arguments type and yields no result. A handler
''' for its external counterpart below must instead accept that operation's own arguments type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_part_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_parts_buffer_externalCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_parts_buffer_externalCompletedEventArgs)

''' <summary>
''' When the same reset is started more than once before the first call finishes, each start can
''' pass a distinct user-state object. That object comes back in e.UserState, which is the field
''' that pairs each completion with its start.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_status_view_client_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_tool_service_counter_on_ia_eventCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_tool_service_counter_on_ia_eventCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_version_updateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_reset_version_updateCompletedEventArgs)

''' <summary>
''' This is the last of the seven resets on the plain arguments type. Every delegate after it again
''' pairs with an operation-specific arguments type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_reset_work_order_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' When these events are raised through the framework's event-based asynchronous pattern, handlers
''' run on the synchronization context captured when the call started. That is the UI thread in a
''' Windows Forms application, or a thread-pool thread where no context exists. A handler that
''' touches controls therefore needs the call to have been started on the UI thread.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_restart_order_with_new_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_restart_order_with_new_dataCompletedEventArgs)

''' <summary>
''' The five retry delegates, from here to retry_sap_idoc_bad_reportings, have separate events. Code
''' that must wait for all five retries gets no combined signal and has to count completions itself,
''' for example by decrementing a counter in each handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_retry_agv_monitor_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_retry_agv_monitor_reportingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_retry_imported_json_file_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_retry_imported_json_file_transferCompletedEventArgs)

''' <summary>
''' A handler cannot re-run the call it reports on. Starting another retry from inside the handler
''' begins a separate asynchronous call, with its own later completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_retry_material_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_retry_material_erp_transferCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_retry_pallet_flag_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_retry_pallet_flag_erp_transferCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_retry_sap_idoc_bad_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_retry_sap_idoc_bad_reportingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_revert_cancellationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_revert_cancellationCompletedEventArgs)

''' <summary>
''' Four analysis delegates start here, one per variant. Registering the same handler method on two
''' of their events takes two AddHandler statements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_running_order_cadas_analysisCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_running_order_cadas_analysisCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_running_order_cadas_analysis_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_running_order_cadas_analysis_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_running_order_cadas_analysis_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_running_order_cadas_analysis_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_running_order_cadas_analysis_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_running_order_cadas_analysis_3_0_SCompletedEventArgs)

''' <summary>
''' Five KPI save delegates start here. If a caller starts several of these saves together, their
''' completions can arrive in any order, so a handler must not assume that the save started first
''' finishes first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_KPICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_KPICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_KPI_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_KPI_2_6CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_KPI_2_6_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_KPI_2_6_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_KPI_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_KPI_2_6_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_KPI_2_6_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_KPI_2_6_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_SF244_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_SF244_recordCompletedEventArgs)

''' <summary>
''' These are three PDF-saving delegates. When a handler runs on a UI thread, the interface stays
''' unresponsive until the handler returns, so long work belongs elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_assembly_pdfCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_assembly_pdfCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_assembly_pdf_22_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_assembly_pdf_22_2_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_assembly_pdf_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_assembly_pdf_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_coil_wo_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_coil_wo_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_company_report_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_company_report_listCompletedEventArgs)

''' <summary>
''' Four consumption-tool delegates begin here, the history ones included. A running total updated
''' from their handlers can be touched by different thread-pool threads when no synchronization
''' context exists, so updates to it need a lock in that case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_consumption_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_consumption_toolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_consumption_tool_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_consumption_tool_historyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_consumption_tool_history_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_consumption_tool_history_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_consumption_tool_history_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_consumption_tool_history_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_dashboard_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_dashboard_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_devexpress_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_devexpress_report_layoutCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_deviationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_deviationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_deviation_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_deviation_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_deviation_qty_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_deviation_qty_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_file_to_archiveCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_file_to_archiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_full_D0_countCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_full_D0_countCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_generic_file_to_dbCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_generic_file_to_dbCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_generic_file_to_db_16_1_108CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_generic_file_to_db_16_1_108CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_generic_print_jobCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_generic_print_jobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_grid_choicesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_grid_choicesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_internal_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activityCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_internal_activity_16_1_110CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_16_1_110CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_internal_activity_action_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_action_listCompletedEventArgs)

''' <summary>
''' Eight log-book delegates follow: plain, machine, material and time variants. A handler written
''' for a machine variant does not fit a plain one, since each delegate declares its own arguments
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_bookCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_bookCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_2_3_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_2_3_KCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_2_3_LCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_2_3_LCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_2_4_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_2_4_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_machine_2_3_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_machine_2_3_KCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_materialCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_materialCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_log_book_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_log_book_timeCompletedEventArgs)

''' <summary>
''' The singular and plural stop-reason saves are separate operations with separate delegates. One
''' handler runs for both only if it is added to both events.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_machine_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_machine_stop_reasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_machine_stop_reason_16_1_28CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_machine_stop_reason_16_1_28CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_machine_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_machine_stop_reasonsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_manuell_setup_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_manuell_setup_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_multitable_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_multitable_valueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_new_improvementCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_new_improvementCompletedEventArgs)



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_new_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_new_report_layoutCompletedEventArgs)

''' <summary>
''' Ten pallet-flag save delegates begin here, each tied to its own arguments type. A form that
''' wires handlers to several of them keeps every signature exact by using one handler method per
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flagCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_15_2_143CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_15_2_143CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_15_2_164CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_15_2_164CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_16_1_123CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_16_1_123CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_16_1_82CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_16_1_82CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_16_1_87CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_16_1_87CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_16_1_94CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_16_1_94CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_20_0_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_20_0_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_pallet_flag_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pallet_flag_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_fenbenix_overview_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_fenbenix_overview_rowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_fenbenix_overview_row_16_1_52CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_fenbenix_overview_row_16_1_52CompletedEventArgs)

''' <summary>
''' Three planned-work-order save delegates follow. A handler that updates shared planning data
''' after each save sees completions in the order they arrive, not the order the saves started.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_planned_workorderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_planned_workorderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_planned_workorder_16_1_44CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_planned_workorder_16_1_44CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_planned_workorder_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_planned_workorder_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_print_commandCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_print_commandCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_print_command_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_print_command_20_0_27CompletedEventArgs)

''' <summary>
''' The push-over-items save, like every delegate here, is a Sub taking sender and e. Only the type
''' of e differs between the delegates, and that type alone decides what a handler can read about
''' the completed call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_save_push_over_itemsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_push_over_itemsCompletedEventArgs)
