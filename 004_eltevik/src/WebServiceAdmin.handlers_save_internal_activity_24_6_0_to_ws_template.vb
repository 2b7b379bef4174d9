' Declares one Public delegate type per named service operation, each a Sub taking the raising
' object and an arguments object whose type name repeats the operation's name stem. All share the
' standard .NET (sender, e) event-handler shape, so they can type Event declarations, callback
' parameters or fields, and any method with a compatible parameter list can be bound to them. The
' declarations hold no state and need no call order among themselves; each stands alone, and the
' only tie between a delegate and its arguments type is the matching name. Only one of them,
' fensavo_update_multiple_translations, passes the framework's own AsyncCompletedEventArgs instead
' of a type named after its operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    ''' <summary>
    ''' Namespace Global places every delegate here in the global namespace rather than under the
    ''' project's root namespace, so other code names them with no namespace qualifier, and a
    ''' same-named type elsewhere in the global namespace would collide. GeneratedCodeAttribute
    ''' marks each declaration as tool-produced, which code-analysis tools use to skip warnings on
    ''' it. The type named for e must exist with exactly this spelling; renaming either side alone
    ''' stops the declaration from compiling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_24_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_24_6_0CompletedEventArgs)
    
    ''' <summary>
    ''' Delegates whose names differ only in trailing number groups, like this one and the one
    ''' above, are separate types even with identical parameter shapes: an instance of one cannot be
    ''' assigned to a variable of the other. One method can still back both, because AddressOf
    ''' builds a new delegate of whatever type the target expects, as long as the method's
    ''' parameters accept Object and the named arguments type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_25_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_25_3_0CompletedEventArgs)
    
    ''' <summary>
    ''' sender arrives typed as Object, so a handler that needs the raising object must convert it
    ''' with DirectCast or TryCast; DirectCast throws InvalidCastException on a mismatch, while
    ''' TryCast yields Nothing, which the handler must then check before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_machine_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_machine_lineCompletedEventArgs)
    
    ''' <summary>
    ''' Delegate Sub means a handler returns nothing, so any outcome it wants to pass on must go
    ''' through shared fields or through the object it receives in e; no return value flows back to
    ''' the code that invoked it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_message_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_message_groupCompletedEventArgs)
    
    ''' <summary>
    ''' This name has no letter before 23_6_0, while the matching update delegate further down is
    ''' spelled message_group_v23_6_0, so a text search for one of them will not find the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_message_group_23_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_message_group_23_6_0CompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets a method with no parameters at all be bound
    ''' to this type with AddressOf or a Handles clause, which suits handlers that only need to know
    ''' the notification happened and ignore both sender and e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_message_group_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_message_group_usersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_message_group_users_24_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_message_group_users_24_1_0CompletedEventArgs)
    
    ''' <summary>
    ''' Adding several handlers with AddHandler builds a multicast delegate; invoking it runs them
    ''' one after another in the order they were added, and if one throws, the exception propagates
    ''' to the invoker and the handlers after it are not run for that call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_module_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_module_settingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pivot_graph_overviewCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler removes a handler only when given a delegate equal to one that was added,
    ''' meaning the same method on the same target object; removing one that was never added is
    ''' silently ignored, so a wrong method reference leaves the original subscription in place.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_pivot_graph_overview_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pivot_graph_overview_20_0_27CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_pivot_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_pivot_pivot_graph_overviewCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached as a handler of this type can only be detached by passing the same
    ''' delegate instance to RemoveHandler; writing the identical lambda a second time creates a
    ''' different delegate that matches nothing, so keep the first one in a variable if it must be
    ''' removed later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_shift_handover_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_shift_handover_scheduleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_shift_handover_schedule_20_0_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_shift_handover_schedule_20_0_15CompletedEventArgs)
    
    ''' <summary>
    ''' Any object holding a delegate of this type keeps the delegate's target object reachable for
    ''' as long as it holds it, so a short-lived subscriber attached to a long-lived raiser stays in
    ''' memory until its handler is removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_shift_handover_schedule_20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_shift_handover_schedule_20_0_21CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_sql_overview_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_sql_overview_20_0_27CompletedEventArgs)
    
    ''' <summary>
    ''' Handlers added after a notification has already been raised never see that earlier
    ''' notification; a subscriber must attach before whatever action leads to the raise, or that
    ''' completion goes unobserved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_sql_overview_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_sql_overview_3_0_RCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_statistic_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_statistic_groupCompletedEventArgs)
    
    ''' <summary>
    ''' Each Delegate Sub declaration yields a class deriving from MulticastDelegate with an Invoke
    ''' method of this exact parameter list, so calling a variable of this type as handler(sender,
    ''' e) equals handler.Invoke(sender, e). Calling it while the variable is Nothing throws
    ''' NullReferenceException, whereas RaiseEvent on an event with no handlers does nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_target_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_target_schedulesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_select_production_setting_input_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_select_production_setting_input_groupCompletedEventArgs)
    
    ''' <summary>
    ''' The upper-case segment is part of this type's name as written; Visual Basic identifiers
    ''' ignore case, so another declaration differing from it only in letter case would be a
    ''' duplicate and fail to compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_BELVOZA_date_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_BELVOZA_date_codesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_alarm_user_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_alarm_user_settingsCompletedEventArgs)
    
    ''' <summary>
    ''' Public access lets any assembly that references this one bind to these delegates; changing a
    ''' parameter type here breaks every handler already bound to it elsewhere, because handler
    ''' compatibility is checked when the binding code is compiled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_assembly_articlesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_assembly_articlesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_assembly_instructions_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_assembly_instructions_2CompletedEventArgs)
    
    ''' <summary>
    ''' Both parameters are ByVal, so assigning a different object to e inside one handler changes
    ''' only that handler's local copy; later handlers in the same multicast invocation still
    ''' receive the original reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_assembly_opc_itemsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_assembly_opc_itemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_auto_stopreasons_16_1_97CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_auto_stopreasons_16_1_97CompletedEventArgs)
    
    ''' <summary>
    ''' When a WithEvents field raises an event of this type, a method marked Handles
    ''' field.EventName is attached as soon as the field is assigned and detached when it is
    ''' reassigned or set to Nothing, so no explicit AddHandler or RemoveHandler is needed for that
    ''' field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_certificateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_certificate_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_certificate_20_0_19CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_16_1_123CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_16_1_123CompletedEventArgs)
    
    ''' <summary>
    ''' The checklist_line family below has many near-identical members, including 20_0_9 and
    ''' 20_0_9_2; each is its own type with its own arguments type, so a method that should serve
    ''' several must be bound to each event separately, and its second parameter must accept every
    ''' arguments type it will be given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_20_0_14CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_20_0_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_20_0_9CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_20_0_9_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_20_0_9_2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_21_12_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_21_9_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_21_9_0CompletedEventArgs)
    
    ''' <summary>
    ''' GetInvocationList on a multicast delegate of this type returns its handlers in call order,
    ''' which lets an invoker call each one inside its own Try block so that one failing handler
    ''' does not stop the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_22_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_22_3_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_22_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_22_5_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_23_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_23_4_0CompletedEventArgs)
    
    ''' <summary>
    ''' BeginInvoke and EndInvoke on delegates of this type throw PlatformNotSupportedException on
    ''' .NET Core and later, so asynchronous dispatch of a handler there has to wrap a plain Invoke
    ''' call, for example in Task.Run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_24_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_24_5_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_checklist_line_25_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_checklist_line_25_4_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_code_layoutsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_code_layoutsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_conditionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_conditionsCompletedEventArgs)
    
    ''' <summary>
    ''' The signature permits Nothing for both sender and e; a handler that reads members of e
    ''' without checking it will throw NullReferenceException whenever the delegate is invoked that
    ''' way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_general_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_general_company_settingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_general_company_settings_22_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_general_company_settings_22_6_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_generic_file_to_db_16_1_108CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_generic_file_to_db_16_1_108CompletedEventArgs)
    
    ''' <summary>
    ''' The eleven update_internal_activity delegates from here through the one ending 25_3_0 are
    ''' independent types. Declarations throughout the file are ordered by name in ordinal order,
    ''' with upper-case letters before lower-case, as with BELVOZA ahead of alarm; that order has no
    ''' run-time effect, so inserting a new declaration anywhere changes nothing for existing code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_16_1_122CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_16_1_122CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_20_0_14CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_20_0_8CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_20_0_8CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_21_12_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_22_8_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_22_8_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_24_0_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_24_0_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_24_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_24_1_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_24_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_24_4_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_24_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_24_5_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_24_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_24_6_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_25_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_25_3_0CompletedEventArgs)
    
    ''' <summary>
    ''' Unlike an Event, a delegate of this type can also be stored in a field or passed as a method
    ''' argument, so a method can take it as a callback parameter; the receiving code then decides
    ''' when, and on which thread, the handler runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_events_16_1_68CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_events_16_1_68CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_list_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_list_headerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_list_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_list_rowCompletedEventArgs)
    
    ''' <summary>
    ''' Two delegates bound to the same method on the same target compare equal even when created
    ''' separately with AddressOf, which is why RemoveHandler with a fresh AddressOf expression
    ''' finds the earlier subscription, unlike the lambda case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_list_row_20_0_10CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_list_row_20_0_10CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_list_row_21_11_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_list_row_21_11_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_by_deviation_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_by_deviation_codeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_by_sf_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_by_sf_settingsCompletedEventArgs)
    
    ''' <summary>
    ''' A handler of this type runs on whichever thread invokes the delegate; if that is not a UI
    ''' thread, a handler that updates UI controls must first marshal the update to the UI thread,
    ''' as UI frameworks require.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_by_sf_settings_22_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_by_sf_settings_22_7_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_machine_property_16_1_107CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_machine_property_16_1_107CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_opc_actionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_opc_actionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_opc_action_itemCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_opc_action_itemCompletedEventArgs)
    
    ''' <summary>
    ''' An Event declared As this type can be raised only from inside the class that declares it,
    ''' through RaiseEvent; code outside that class can only add or remove handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_setting_machine_propertyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_machine_setting_part_type_property_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_machine_setting_part_type_property_16_1_121CompletedEventArgs)
    
    ''' <summary>
    ''' A Custom Event declared As this type lets its class decide how handlers are stored through
    ''' its AddHandler, RemoveHandler and RaiseEvent blocks, for example keeping them in an
    ''' EventHandlerList so that events with no subscribers cost no storage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_measurement_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_measurement_valueCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_message_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_message_groupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_message_group_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_message_group_usersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_message_group_v23_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_message_group_v23_6_0CompletedEventArgs)
    
    ''' <summary>
    ''' Unlike every other delegate here, e is the framework's plain AsyncCompletedEventArgs, so
    ''' handlers get only Error, Cancelled and UserState and no operation-specific data. A handler
    ''' should test Error and Cancelled before acting, since both can be set on failure or
    ''' cancellation. Because AsyncCompletedEventArgs derives from EventArgs, a general method
    ''' taking (Object, EventArgs) can also be bound here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_multiple_translationsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_next_report_runCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_next_report_runCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_odbc_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_odbc_data_sourceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_part_property_16_1_107CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_property_16_1_107CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_part_setting_part_property_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_part_setting_part_property_16_1_121CompletedEventArgs)
    
    ''' <summary>
    ''' A method whose parameters are declared as broader types, such as Object for e, can be bound
    ''' to this delegate by relaxed conversion because the passed argument widens to the parameter;
    ''' a method naming an unrelated arguments type cannot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pivot_graph_overviewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_pivot_graph_overview_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pivot_graph_overview_20_0_27CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_pivot_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_pivot_pivot_graph_overviewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_process_value_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_process_value_groupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_process_value_limits_16_1_77CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_process_value_limits_16_1_77CompletedEventArgs)
    
    ''' <summary>
    ''' Delegates are immutable, so adding or removing a handler produces a new combined delegate
    ''' instead of changing the existing one; an invoker that copied the delegate into a local
    ''' before calling it still runs the handlers it copied, even if one is removed meanwhile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_process_value_limits_22_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_process_value_limits_22_5_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_process_value_module_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_process_value_module_settingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_productions_setting_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_productions_setting_saved_pointCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_productions_setting_saved_point_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_productions_setting_saved_point_typeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_property_16_1_64CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_property_16_1_64CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_recipes_16_1_36CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_recipes_16_1_36CompletedEventArgs)
    
    ''' <summary>
    ''' The names sender and e belong to this type's Invoke signature, so callers using named
    ''' arguments such as handler.Invoke(sender:=x, e:=y) depend on them; renaming them here breaks
    ''' those calls while positional calls keep working.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_report_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_report_settingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_setting_input_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_setting_input_groupsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_sf_machine_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sf_machine_settingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_sf_machine_settings_22_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sf_machine_settings_22_7_0CompletedEventArgs)
    
    ''' <summary>
    ''' The three update_shift_handover_schedule delegates here have three save_ counterparts
    ''' earlier in the file; save and update delegates share no type, so a method serving both must
    ''' be bound to each one separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_shift_handover_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_handover_scheduleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_shift_handover_schedule_20_0_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_handover_schedule_20_0_15CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_shift_handover_schedule_20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_shift_handover_schedule_20_0_21CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_sql_overview_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sql_overview_20_0_27CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_sql_overview_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sql_overview_3_0_RCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_statistic_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_statistic_groupCompletedEventArgs)
    
    ''' <summary>
    ''' A generic EventHandler(Of T) could describe the same shape, but it is not interchangeable
    ''' with this named type: an EventHandler(Of T) instance cannot be assigned to a variable of
    ''' this type, only re-created by AddressOf on the same method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_tool_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_machine_propertyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_tool_property_16_1_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_property_16_1_105CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_tool_setting_tool_property_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_setting_tool_property_16_1_121CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_unitsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_units_21_10_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_units_21_10_0CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_update_user_defined_sql_16_1_91CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_user_defined_sql_16_1_91CompletedEventArgs)
    
    ''' <summary>
    ''' This is the only delegate whose name has no save_, select_ or update_ segment after the
    ''' common fensavo_ prefix, so code that finds these delegates by that prefix pattern must not
    ''' assume one of those three segments follows; it still keeps the (sender, e) shape and pairs
    ''' with an arguments type of matching name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_ws_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ws_templateCompletedEventArgs)
    
End Namespace
