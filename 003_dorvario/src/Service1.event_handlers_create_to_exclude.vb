' Declares the completion-handler delegate types for a set of asynchronous calls, one delegate per
' named call, each taking a sender typed As Object and an args object. All but two name an args
' class specific to their call. The other two take the standard AsyncCompletedEventArgs. Each
' delegate fixes the exact signature a completion handler must have, so handlers for different
' calls are not interchangeable even when their names look alike. Namespace Global places every
' delegate at the root namespace, outside any project root namespace. Option Strict Off permits
' late binding and implicit narrowing in this file, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    ''' <summary>
    ''' Binds handlers for the one-order bundle call. A method whose second parameter is the
    ''' two-orders args class at the next delegate will not convert to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_detail_planning_bundle_with_one_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planning_bundle_with_one_orderCompletedEventArgs)
    
    ''' <summary>
    ''' Two-orders variant. The sender arrives as Object, so a handler must cast it to reach client
    ''' members, and under Option Strict On in the handler's file that cast must be explicit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_detail_planning_bundle_with_two_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_detail_planning_bundle_with_two_ordersCompletedEventArgs)
    
    ''' <summary>
    ''' Document-history completion. AddHandler with AddressOf builds this delegate, and
    ''' RemoveHandler detaches it only when given the same method on the same instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_document_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_document_historyCompletedEventArgs)
    
    ''' <summary>
    ''' ERP status-post completion. When several handlers are attached, invoking the combined
    ''' delegate calls them in attachment order, and an exception thrown by one skips the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_erp_order_status_changed_postCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_erp_order_status_changed_postCompletedEventArgs)
    
    ''' <summary>
    ''' Plain event-creation completion. It stays a distinct type from the _21_5_0 delegate that
    ''' follows, even where the handler bodies would be identical.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_eventCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_eventCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_event_21_5_0 is a separate type from fensavo_create_event above. Handlers
    ''' are not interchangeable between them, because each expects its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_event_21_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_event_21_5_0CompletedEventArgs)
    
    ''' <summary>
    ''' Internal activity completion. Because e is passed ByVal, assigning a new object to e inside
    ''' a handler does not change what later handlers receive, though changes to e's members would
    ''' be visible to them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_internal_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activityCompletedEventArgs)
    
    ''' <summary>
    ''' Schema variant of the internal activity calls, with an args class separate from the
    ''' activity, selection and value delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_internal_activity_schemaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_schemaCompletedEventArgs)
    
    ''' <summary>
    ''' Selection variant. A lambda attached with AddHandler can only be removed later if the same
    ''' delegate instance was kept in a variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_internal_activity_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_selectionCompletedEventArgs)
    
    ''' <summary>
    ''' Value variant. VB relaxed delegate conversion lets a parameterless Sub be attached here when
    ''' a handler needs neither sender nor result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_internal_activity_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_valueCompletedEventArgs)
    
    ''' <summary>
    ''' Plain larm code completion. The _16_1_36 delegate below is a separate type with its own args
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_larm_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_larm_codeCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_larm_code_16_1_36 has its own args type, distinct from
    ''' fensavo_create_larm_code. Moving a handler between the two events means changing its e
    ''' parameter to the matching class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_larm_code_16_1_36CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_larm_code_16_1_36CompletedEventArgs)
    
    ''' <summary>
    ''' Monitor-by-ds cancellation, one of four material cancellation delegates, each tied to its
    ''' own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_cancellation_Monitor_by_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_cancellation_Monitor_by_dsCompletedEventArgs)
    
    ''' <summary>
    ''' Pyramid cancellation without the by_ds or by_wo_and_op qualifier. Its handler cannot serve
    ''' those two without a signature of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_cancellation_PyramidCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_cancellation_PyramidCompletedEventArgs)
    
    ''' <summary>
    ''' Pyramid-by-ds cancellation. Two delegate types of identical shape still do not convert into
    ''' each other, so passing one where the other is expected needs a wrapper such as New
    ''' target(AddressOf other.Invoke).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_cancellation_Pyramid_by_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_cancellation_Pyramid_by_dsCompletedEventArgs)
    
    ''' <summary>
    ''' Pyramid cancellation by wo and op. A method can bind to an event of this type through
    ''' Handles only when the declaring field is WithEvents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompletedEventArgs)
    
    ''' <summary>
    ''' Unsuffixed member of the material reporting family. The two suffixed delegates follow it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_reportingCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_material_reporting has three completion types: the plain one, _15_2_159 and
    ''' _16_1_118. Each needs a handler typed to its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_reporting_15_2_159CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_reporting_15_2_159CompletedEventArgs)
    
    ''' <summary>
    ''' _16_1_118 variant of material reporting. Its handler's e parameter must name the _16_1_118
    ''' args class, not the _15_2_159 one declared just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_material_reporting_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_material_reporting_16_1_118CompletedEventArgs)
    
    ''' <summary>
    ''' Message-type completion. Calling Invoke through a delegate variable that is Nothing throws
    ''' NullReferenceException, while RaiseEvent on an event with no handlers does nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_message_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_message_typeCompletedEventArgs)
    
    ''' <summary>
    ''' Completion for the Monitor missing-tools call. It is separate from the three other
    ''' create_missing delegates that follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_missing_Monitor_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_missing_Monitor_toolsCompletedEventArgs)
    
    ''' <summary>
    ''' Missing inserts from a virtual tool. A handler here declares a different e type from
    ''' create_missing_tool_inserts further on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_missing_insert_tools_from_virtual_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_missing_insert_tools_from_virtual_toolCompletedEventArgs)
    
    ''' <summary>
    ''' Single missing-tool completion. The sender is typed Object, so a handler bound to several
    ''' clients can compare it by reference to tell them apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_missing_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_missing_toolCompletedEventArgs)
    
    ''' <summary>
    ''' Missing tool inserts. Attaching the same method twice with AddHandler makes it run twice per
    ''' invocation, and one RemoveHandler removes only one of the copies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_missing_tool_insertsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_missing_tool_insertsCompletedEventArgs)
    
    ''' <summary>
    ''' AGV reporting completion without a suffix. The _24_6_0 delegate that follows is a different
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_monitor_agv_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_monitor_agv_reportingCompletedEventArgs)
    
    ''' <summary>
    ''' _24_6_0 AGV reporting. A handler written for the unsuffixed AGV delegate needs its e
    ''' parameter retyped before it can bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_monitor_agv_reporting_24_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_monitor_agv_reporting_24_6_0CompletedEventArgs)
    
    ''' <summary>
    ''' Multiple scrap reports completion. Under relaxed conversion, a handler whose e parameter is
    ''' a base class of this args type can also bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_multiple_scrap_reportsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_multiple_scrap_reportsCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_multiple_scrap_reports_3_0_S and fensavo_create_multiple_scrap_reports do
    ''' not share an args type. Switching a caller from one call to the other also means switching
    ''' the handler's e parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_multiple_scrap_reports_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_multiple_scrap_reports_3_0_SCompletedEventArgs)
    
    ''' <summary>
    ''' Completion for creating a new SF90 flag from an old one. Delegate types are NotInheritable,
    ''' so no subclass can widen or narrow this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_new_SF90_flag_from_old_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_new_SF90_flag_from_old_flagCompletedEventArgs)
    
    ''' <summary>
    ''' OGP measurements completion. The bound method may be Shared or an instance method, because
    ''' AddressOf captures the instance when there is one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_ogp_measurementsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_ogp_measurementsCompletedEventArgs)
    
    ''' <summary>
    ''' One of only two delegates here whose e is AsyncCompletedEventArgs, so a handler learns the
    ''' outcome from e.Error and e.Cancelled. Since that class derives from EventArgs, a handler
    ''' declared with e As EventArgs also binds under relaxed conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_one_time_schedule_copy_from_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Plain order cancellation, the first of the three cancellation forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_order_cancellationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_order_cancellationCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_order_cancellation comes in three forms, the plain one, _16_1_29 and
    ''' _with_status. Each has a distinct args class, so one handler cannot serve all three without
    ''' separate signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_order_cancellation_16_1_29CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_order_cancellation_16_1_29CompletedEventArgs)
    
    ''' <summary>
    ''' With-status cancellation. Moving a handler between this and the _16_1_29 delegate means
    ''' changing its e parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_order_cancellation_with_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_order_cancellation_with_statusCompletedEventArgs)
    
    ''' <summary>
    ''' Part setting part property completion. Despite the parallel names, its args type differs
    ''' from the tool setting tool property delegate later on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_part_setting_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_part_setting_part_propertyCompletedEventArgs)
    
    ''' <summary>
    ''' Part type completion. A Handles method on a WithEvents field is attached when an instance is
    ''' assigned to that field, and detached when the field is reassigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_part_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_part_typeCompletedEventArgs)
    
    ''' <summary>
    ''' Performance deviation transactions completion. The delegate is a Sub with no return value,
    ''' so any outcome has to reach the handler through e or through shared state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_performance_deviation_transactionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_performance_deviation_transactionsCompletedEventArgs)
    
    ''' <summary>
    ''' Picking list after printing the pallet flag. Only methods whose e is this exact args class,
    ''' or a base of it, bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_picking_list_after_printing_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_picking_list_after_printing_pallet_flagCompletedEventArgs)
    
    ''' <summary>
    ''' Monitor picking list entry creation. A delete_pickinglist_entry_Monitor delegate appears
    ''' later with a different args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_pickinglist_entry_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_pickinglist_entry_MonitorCompletedEventArgs)
    
    ''' <summary>
    ''' Planned wo material records at wo start. Delegate.Combine can merge several handlers of this
    ''' type into one invocation list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_planned_wo_material_records_at_wo_startCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_planned_wo_material_records_at_wo_startCompletedEventArgs)
    
    ''' <summary>
    ''' Predefined stop completion. GetInvocationList on a combined instance yields the handlers one
    ''' by one, for when each must be called in isolation so that one failure does not skip the
    ''' others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_predefined_stopCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_predefined_stopCompletedEventArgs)
    
    ''' <summary>
    ''' Process value limits completion. A handler that only logs can declare both parameters As
    ''' Object and still bind through relaxed conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_process_value_limitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_process_value_limitsCompletedEventArgs)
    
    ''' <summary>
    ''' Property creation completion. It is not the same type as create_setting_property_group
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_propertyCompletedEventArgs)
    
    ''' <summary>
    ''' Setting property group creation. The delete_setting_property_group delegate further down has
    ''' its own args class, so one handler cannot bind to both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_setting_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_setting_property_groupCompletedEventArgs)
    
    ''' <summary>
    ''' sf240 record completion. Both parameters are ByVal, so a handler cannot replace the caller's
    ''' references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_sf240_recordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_sf240_recordCompletedEventArgs)
    
    ''' <summary>
    ''' Unsuffixed shift overhand report, the first of three report delegates with distinct args
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_shift_overhand_reportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_shift_overhand_reportCompletedEventArgs)
    
    ''' <summary>
    ''' _20_0_21 shift report. Handlers written for the unsuffixed delegate or for _24_2_1 do not
    ''' bind here unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_shift_overhand_report_20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_shift_overhand_report_20_0_21CompletedEventArgs)
    
    ''' <summary>
    ''' _24_2_1 shift report, the last of the three. Its e type belongs to this call alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_shift_overhand_report_24_2_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_shift_overhand_report_24_2_1CompletedEventArgs)
    
    ''' <summary>
    ''' Unsuffixed system message, the first of four system message delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_system_messageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_system_messageCompletedEventArgs)
    
    ''' <summary>
    ''' _15_2_157 system message. Its args class differs from both the unsuffixed delegate above and
    ''' the _16_1_1 delegate below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_system_message_15_2_157CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_system_message_15_2_157CompletedEventArgs)
    
    ''' <summary>
    ''' _16_1_1 system message. Its Invoke signature matches the other variants except for the e
    ''' type, and that difference alone keeps the types apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_system_message_16_1_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_system_message_16_1_1CompletedEventArgs)
    
    ''' <summary>
    ''' Message-to-group completion. It is separate from the system message delegates above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_system_message_to_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_system_message_to_groupCompletedEventArgs)
    
    ''' <summary>
    ''' Tool setting tool property completion. It parallels the part setting delegate earlier in
    ''' name, but the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_tool_setting_tool_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_setting_tool_propertyCompletedEventArgs)
    
    ''' <summary>
    ''' User attention mixed slide creation. A matching delete delegate appears later with its own
    ''' args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_user_attention_mixed_slideCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_user_attention_mixed_slideCompletedEventArgs)
    
    ''' <summary>
    ''' Unsuffixed user-defined SQL completion. The _16_1_91 delegate just below is a different
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_user_defined_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_user_defined_sqlCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_create_user_defined_sql_16_1_91 is separate from fensavo_create_user_defined_sql
    ''' and completes with a different args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_user_defined_sql_16_1_91CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_user_defined_sql_16_1_91CompletedEventArgs)
    
    ''' <summary>
    ''' wo start jalvonor completion. Invoke runs the attached handlers synchronously on the
    ''' invoking thread, one after another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_create_wo_start_jalvonorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_wo_start_jalvonorCompletedEventArgs)
    
    ''' <summary>
    ''' Current performance monitor completion. Unlike several neighbours, it has no suffixed
    ''' variant here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_current_performance_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_current_performance_monitorCompletedEventArgs)
    
    ''' <summary>
    ''' Like fensavo_create_one_time_schedule_copy_from_record_no, this takes plain
    ''' AsyncCompletedEventArgs, so the two delegates have the same shape and one handler method can
    ''' serve both events. Such a handler has no result to read. If it is shared, it must tell the
    ''' two calls apart by sender or e.UserState, since the args type is the same for both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_debounce_json_outCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Decrease bundle run order completion. Its handler cannot be reused for the
    ''' create_detail_planning_bundle calls, whose args classes differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_decrease_detail_planning_bundle_run_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_decrease_detail_planning_bundle_run_orderCompletedEventArgs)
    
    ''' <summary>
    ''' Delete OPWO and OPWOM by wo, the first of the delete group, in which each delegate names its
    ''' own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_OPWO_and_OPWOM_by_woCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_OPWO_and_OPWOM_by_woCompletedEventArgs)
    
    ''' <summary>
    ''' Delete Op Planning Monitor completion. RemoveHandler matches handlers by method and target,
    ''' so a second lambda with the same body does not count as a match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_Op_Planning_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_Op_Planning_MonitorCompletedEventArgs)
    
    ''' <summary>
    ''' Delete SF244 data by record no. Its args class differs from
    ''' delete_report_settings_by_record_no, although both names end in by_record_no.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_SF244_data_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_SF244_data_by_record_noCompletedEventArgs)
    
    ''' <summary>
    ''' Delete attention default template completion. Handlers receive sender first and e second, in
    ''' the order EventHandler uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_attention_default_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_attention_default_templateCompletedEventArgs)
    
    ''' <summary>
    ''' Delete bundle completion. It is separate from delete_bundle_line, which follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_bundleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_bundleCompletedEventArgs)
    
    ''' <summary>
    ''' Delete bundle line. A handler bound to delete_bundle cannot be reused here without retyping
    ''' e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_bundle_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_bundle_lineCompletedEventArgs)
    
    ''' <summary>
    ''' Delete calendar adjustment completion. As a delegate type, it can also back a Custom Event
    ''' whose AddHandler and RemoveHandler blocks decide how handlers are stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_calendar_adjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_calendar_adjustmentCompletedEventArgs)
    
    ''' <summary>
    ''' Delete dashboard completion, the first of three dashboard delete delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_dashboardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_dashboardCompletedEventArgs)
    
    ''' <summary>
    ''' Delete dashboard links. Its args class is distinct from those of the dashboard and dashboard
    ''' objects delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_dashboard_linksCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_dashboard_linksCompletedEventArgs)
    
    ''' <summary>
    ''' Delete dashboard objects, the third dashboard delete type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_dashboard_objectsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_dashboard_objectsCompletedEventArgs)
    
    ''' <summary>
    ''' Delete employee info completion. A handler's method name need not match the delegate; only
    ''' its parameter list has to fit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_employee_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_employee_infoCompletedEventArgs)
    
    ''' <summary>
    ''' Delete from detail planning completion. It is distinct from the bundle and run-order
    ''' planning delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_from_detail_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_from_detail_planningCompletedEventArgs)
    
    ''' <summary>
    ''' Delete improvements completion. DynamicInvoke on an instance of this type checks argument
    ''' types at run time, whereas Invoke has them checked at compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_improvementsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_improvementsCompletedEventArgs)
    
    ''' <summary>
    ''' Delete internal activity batch. It is distinct from the four create_internal_activity
    ''' delegates earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_internal_activity_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_internal_activity_batchCompletedEventArgs)
    
    ''' <summary>
    ''' Delete machine setting part property. It is a separate type from
    ''' create_part_setting_part_property, although both names end in part_property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_machine_setting_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_setting_part_propertyCompletedEventArgs)
    
    ''' <summary>
    ''' Delete machine stop reason completion. The divide_stop stop-reason delegates later have
    ''' their own args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_machine_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_stop_reasonCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_delete_old_events, fensavo_delete_old_handled_erp_order_status_changed_post,
    ''' fensavo_delete_old_log_ws and fensavo_delete_old_sql_queue each complete with their own
    ''' args class, so a common cleanup handler needs one method per event or an e parameter of a
    ''' shared base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_old_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_old_eventsCompletedEventArgs)
    
    ''' <summary>
    ''' Cleanup of old handled ERP status posts. It is also distinct from
    ''' create_erp_order_status_changed_post, declared earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_old_handled_erp_order_status_changed_postCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_old_handled_erp_order_status_changed_postCompletedEventArgs)
    
    ''' <summary>
    ''' Old log_ws cleanup completion, one of the four old-data cleanup delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_old_log_wsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_old_log_wsCompletedEventArgs)
    
    ''' <summary>
    ''' Old sql queue cleanup completion, the last of that cleanup group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_old_sql_queueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_old_sql_queueCompletedEventArgs)
    
    ''' <summary>
    ''' Delete pickinglist fensavo completion. It is separate from the Monitor entry delete that
    ''' follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_pickinglist_fensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_pickinglist_fensavoCompletedEventArgs)
    
    ''' <summary>
    ''' Delete Monitor picking list entry. It pairs by name with create_pickinglist_entry_Monitor
    ''' but shares no type with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_pickinglist_entry_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_pickinglist_entry_MonitorCompletedEventArgs)
    
    ''' <summary>
    ''' Delete planned order completion. An attached delegate holds a reference to its target, so a
    ''' subscriber stays reachable for as long as the handler stays attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_planned_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_planned_orderCompletedEventArgs)
    
    ''' <summary>
    ''' Delete report layout completion. It is separate from the two report settings delegates after
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_report_layoutCompletedEventArgs)
    
    ''' <summary>
    ''' Delete report settings completion. Its args class differs from that of the by_record_no
    ''' variant below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_report_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_report_settingsCompletedEventArgs)
    
    ''' <summary>
    ''' Delete report settings by record no. A handler for the previous delegate needs its e
    ''' parameter retyped before it can bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_report_settings_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_report_settings_by_record_noCompletedEventArgs)
    
    ''' <summary>
    ''' Delete scrap by category from card. It is not interchangeable with
    ''' delete_scrap_object_transaction, which follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_scrap_by_category_from_cardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_scrap_by_category_from_cardCompletedEventArgs)
    
    ''' <summary>
    ''' Delete scrap object transaction completion. Like every delegate here it is declared as a
    ''' Sub, so a bound handler returns nothing to the invoker.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_scrap_object_transactionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_scrap_object_transactionCompletedEventArgs)
    
    ''' <summary>
    ''' Delete setting property group. It is the counterpart in name to
    ''' create_setting_property_group, but its args class is separate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_setting_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_setting_property_groupCompletedEventArgs)
    
    ''' <summary>
    ''' Delete sql overview completion. Delegate.Remove applied to a list that lacks the handler
    ''' returns the list unchanged rather than failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_sql_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_sql_overviewCompletedEventArgs)
    
    ''' <summary>
    ''' Delete user attention mixed slide. It is the counterpart to the create delegate declared
    ''' earlier, not the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_delete_user_attention_mixed_slideCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_user_attention_mixed_slideCompletedEventArgs)
    
    ''' <summary>
    ''' Divide stop get stop reasons by group. It is distinct from divide_stop_reason below and from
    ''' eTouch_search_stop_reason_group later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_divide_stop_get_stop_reasons_by_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_divide_stop_get_stop_reasons_by_groupCompletedEventArgs)
    
    ''' <summary>
    ''' Divide stop reason completion. A method bound by AddressOf must be accessible where
    ''' AddHandler is written, not where the delegate is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_divide_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_divide_stop_reasonCompletedEventArgs)
    
    ''' <summary>
    ''' Download company scrap central completion. It is separate from the work order download
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_download_company_scrap_centralCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_download_company_scrap_centralCompletedEventArgs)
    
    ''' <summary>
    ''' Download work order info for wms. Its e type belongs to this download alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_download_work_order_info_for_wmsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_download_work_order_info_for_wmsCompletedEventArgs)
    
    ''' <summary>
    ''' ds status completion. Like every delegate here it is Public, so any code that can see this
    ''' namespace can declare handlers for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ds_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ds_statusCompletedEventArgs)
    
    ''' <summary>
    ''' eTouch work order consumption tool data _3_0. The _3_0_S delegate after it takes a different
    ''' args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_Create_work_order_consumption_tool_data_3_0CompletedEventArgs)
    
    ''' <summary>
    ''' _3_0_S variant. Moving a handler over from the _3_0 delegate means retyping its e parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompletedEventArgs)
    
    ''' <summary>
    ''' eTouch get Monitor supplier completion. Under relaxed conversion, a Function with matching
    ''' parameters can also bind, and its return value is discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_get_Monitor_supplierCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_get_Monitor_supplierCompletedEventArgs)
    
    
    ''' <summary>
    ''' Next consumption tool position completion. Its args class is separate from that of the
    ''' previous-position delegate below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_get_next_consumption_tool_positionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_get_next_consumption_tool_positionCompletedEventArgs)
    
    ''' <summary>
    ''' Previous consumption tool position completion. A handler for the next-position delegate does
    ''' not bind here unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_get_previous_consumption_tool_positionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_get_previous_consumption_tool_positionCompletedEventArgs)
    
    ''' <summary>
    ''' Single consumption tool completion. It is separate from the two position delegates above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_get_single_consumption_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_get_single_consumption_toolCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_eTouch_login and fensavo_ex_login are unrelated completion types. A login handler
    ''' written for one client path does not bind to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_loginCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_loginCompletedEventArgs)
    
    ''' <summary>
    ''' eTouch search stop reason group completion. It is separate from the divide_stop stop-reason
    ''' delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_eTouch_search_stop_reason_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_search_stop_reason_groupCompletedEventArgs)
    
    ''' <summary>
    ''' Empty priority by machine id completion. An Event declared As this type exposes exactly this
    ''' handler signature to its subscribers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_empty_priority_by_machine_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_empty_priority_by_machine_idCompletedEventArgs)
    
    ''' <summary>
    ''' ERP compression times completion. It is separate from erp_set_last_mail_sent below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_erp_get_compression_timesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_erp_get_compression_timesCompletedEventArgs)
    
    ''' <summary>
    ''' ERP set last mail sent completion. Its e is this call's own args class and is not shared
    ''' with the compression times call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_erp_set_last_mail_sentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_erp_set_last_mail_sentCompletedEventArgs)
    
    ''' <summary>
    ''' Conveyor IN run completion. The OUT run and OUT step delegates that follow are separate
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_Run_Conveyor_INCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_Run_Conveyor_INCompletedEventArgs)
    
    ''' <summary>
    ''' Conveyor OUT run. It differs from Step_Conveyor_OUT in its args class as well as in its
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_Run_Conveyor_OUTCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_Run_Conveyor_OUTCompletedEventArgs)
    
    ''' <summary>
    ''' Conveyor OUT step completion. Its handler cannot be swapped with a Run_Conveyor_OUT handler
    ''' without retyping e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_Step_Conveyor_OUTCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_Step_Conveyor_OUTCompletedEventArgs)
    
    ''' <summary>
    ''' Find palette completion. It is separate from palette_list and from the palettes delegates
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_find_paletteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_find_paletteCompletedEventArgs)
    
    ''' <summary>
    ''' Get tempering status completion. The set and update tempering status delegates later are
    ''' separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_get_tempering_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_get_tempering_statusCompletedEventArgs)
    
    ''' <summary>
    ''' ex login completion. A Sub lambda that omits both parameters can be attached when the
    ''' handler only needs to know the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_loginCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_loginCompletedEventArgs)
    
    ''' <summary>
    ''' Palette list completion. It is separate from find_palette above and from the three palettes
    ''' delegates below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_palette_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_palette_listCompletedEventArgs)
    
    ''' <summary>
    ''' fensavo_ex_palettes2 has an args class separate from fensavo_ex_palettes and from
    ''' fensavo_ex_palettes_melt_batch, and the order of declarations here has no effect on either.
    ''' Each of the three events needs a handler typed to its own class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_palettes2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_palettes2CompletedEventArgs)
    
    ''' <summary>
    ''' Unsuffixed palettes completion. A single Handles clause may list several events only if the
    ''' method's parameters can accept every listed signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_palettesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_palettesCompletedEventArgs)
    
    ''' <summary>
    ''' Palettes by melt batch. It is separate from select_Meltbatch_at_Start_order, declared later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_palettes_melt_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_palettes_melt_batchCompletedEventArgs)
    
    ''' <summary>
    ''' Planned material list completion. Its args class is unique to this call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_planned_material_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_planned_material_listCompletedEventArgs)
    
    ''' <summary>
    ''' Save palette completion. It is separate from save_palette_history below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_save_paletteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_save_paletteCompletedEventArgs)
    
    ''' <summary>
    ''' Save palette history completion. It is not interchangeable with the plain save_palette
    ''' delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_save_palette_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_save_palette_historyCompletedEventArgs)
    
    ''' <summary>
    ''' Save picking material. update_picking_material further down has a different args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_save_picking_materialCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_save_picking_materialCompletedEventArgs)
    
    ''' <summary>
    ''' Select melt batch at start order completion. A handler here receives the sender even if it
    ''' ignores it, unless relaxed conversion drops both parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_select_Meltbatch_at_Start_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_select_Meltbatch_at_Start_orderCompletedEventArgs)
    
    ''' <summary>
    ''' Set tempering status completion. It is separate from both get and update tempering status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_set_tempering_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_set_tempering_statusCompletedEventArgs)
    
    ''' <summary>
    ''' sysadm completion. Delegate instances are immutable, so AddHandler builds a new combined
    ''' instance instead of changing the existing one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_sysadmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_sysadmCompletedEventArgs)
    
    ''' <summary>
    ''' Update picking material. It pairs with save_picking_material by name but not by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_update_picking_materialCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_update_picking_materialCompletedEventArgs)
    
    ''' <summary>
    ''' Update tempering status, the third of the tempering delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ex_update_tempering_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ex_update_tempering_statusCompletedEventArgs)
    
    ''' <summary>
    ''' Exclude running orders completion, the last delegate here. Like the rest, it is Public and
    ''' takes sender As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_exclude_running_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_exclude_running_ordersCompletedEventArgs)
    
End Namespace
