' Declares one public delegate type for each remote operation name, describing the callback that
' receives that operation's finished outcome. Each delegate is a Sub that takes the raising object
' as sender and an operation-specific CompletedEventArgs object as e, so a handler learns the
' outcome only through e and never through a return value. The types hold no shared state and need
' no call order among themselves. Each delegate is paired by name with one event-args class: for
' an operation name X, the handler is XCompletedEventHandler and its argument is
' XCompletedEventArgs. A caller attaches a method of matching shape to an event of one of these
' types and is called back when that operation ends.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The GeneratedCodeAttribute records the tool name and tool version that produced each
''' declaration; code analysis uses it to recognise tool-produced members, and it has no effect on
''' how the delegate is invoked. The attribute repeats on every delegate because it applies only to
''' the declaration directly below it. This first handler follows the naming rule: operation
''' fensavo_get_p_order_no, argument type fensavo_get_p_order_noCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_p_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_p_order_noCompletedEventArgs)

''' <summary>
''' A method such as Sub OnPager(sender As Object, e As fensavo_get_pagerCompletedEventArgs) matches
''' this delegate and can be attached with AddHandler and AddressOf. Because sender is typed Object,
''' a handler that needs the raising object must cast it itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pagerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pagerCompletedEventArgs)

''' <summary>
''' This delegate has the same parameter layout as the pager delegate above, but it is still a
''' separate type. An instance of one cannot be stored in a variable of the other; a new delegate
''' has to be made from the same method instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pager_alarmsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pager_alarmsCompletedEventArgs)

''' <summary>
''' The group-list and plain-list pager handlers share most of their name but carry different
''' argument types. A handler written for one therefore does not compile when attached where the
''' other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pager_group_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pager_group_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pager_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pager_listCompletedEventArgs)

''' <summary>
''' The store-locations operation and its _2_5 counterpart have their own event-args types. Moving a
''' caller from one to the other means changing both the event it subscribes to and the e parameter
''' type of its handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_palette_store_locationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_palette_store_locationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_palette_store_locations_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_palette_store_locations_2_5CompletedEventArgs)

''' <summary>
''' The palette-types pair follows the same split as the store-locations pair: two delegate types
''' whose handlers cannot be attached interchangeably.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_palette_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_palette_typesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_palette_types_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_palette_types_2_5CompletedEventArgs)

''' <summary>
''' The plain ERP reporting handler and the erp_wms handler on the next declaration differ only by
''' the inserted name segment. They are still distinct types with distinct argument classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_erp_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_erp_reportingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_erp_wms_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_erp_wms_reportingsCompletedEventArgs)

''' <summary>
''' This is the first of five pallet-flag-history handler types, each bound to its own argument
''' class. Subscribing with the wrong one fails at compile time rather than at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_historyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_history_15_2_159CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_history_15_2_159CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_history_16_1_98CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_history_16_1_98CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_history_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_history_3_0_BCompletedEventArgs)

''' <summary>
''' The by_record_no variant differs from the other history handlers only in its argument type.
''' Whatever the record lookup returns reaches the handler solely through e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_history_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_history_by_record_noCompletedEventArgs)

''' <summary>
''' Like every delegate here this is a Sub, so a handler cannot pass a value back to whatever raises
''' the event. Any outcome a caller wants to keep must be stored by the handler itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pallet_flag_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pallet_flag_qtyCompletedEventArgs)

''' <summary>
''' These delegates are declared at file level and are Public, so any code referencing this assembly
''' can declare variables or parameters of these types. Renaming one breaks every such reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parent_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parent_machinesCompletedEventArgs)

''' <summary>
''' Lookup-style operations get their own completion delegate like every other operation. A handler
''' reads the looked-up part from the e argument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_from_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_from_part_noCompletedEventArgs)

''' <summary>
''' This begins the part-history family. Besides this base form there are _2_5, _3_0_B, _3_0_C,
''' _3_0_D and _new variants, six handler types in total, each requiring its matching argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_historyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_history_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_history_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_history_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_history_3_0_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_history_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_history_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_history_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_history_3_0_DCompletedEventArgs)

''' <summary>
''' The _new variant is a separate type like the suffixed ones. It does not take over or alias the
''' base part-history handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_history_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_history_newCompletedEventArgs)

''' <summary>
''' This starts the largest family in the file, the part-info handlers, running through the _3_0_R
''' variant and then from_barcode, _new and part_2_3_0_M. Visual Basic relaxed delegate conversion
''' lets a handler omit both parameters entirely, for example Sub Refresh(), when it only needs to
''' know that the call ended and not its outcome.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_2_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_2_3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_2_4_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_2_4_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_2_6_BCompletedEventArgs)

''' <summary>
''' The _3_0_B through _3_0_R part-info handlers differ only in suffix letter and argument type.
''' Pairing must match exactly: the _3_0_E event takes a handler whose e is
''' fensavo_get_part_info_3_0_ECompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_FCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_FCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_GCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_MCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_3_0_RCompletedEventArgs)

''' <summary>
''' The barcode variant is typed like the rest. A handler for it cannot be reused for any other
''' part-info event unless its e parameter is declared in a way that relaxed conversion accepts for
''' both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_from_barcodeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_from_barcodeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_newCompletedEventArgs)

''' <summary>
''' The name part_2_3_0_M differs from the earlier part_info_3_0_M by the extra part_2 segment, so
''' the two are unrelated types despite their shared letter suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_info_part_2_3_0_MCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_info_part_2_3_0_MCompletedEventArgs)

''' <summary>
''' The plain part-list handler and the _16_1_83 variant after it each need their own argument type.
''' A handler written against one list result cannot receive the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_list_16_1_83CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_list_16_1_83CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_no_by_wo_and_opCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_no_by_wo_and_opCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_overviewCompletedEventArgs)

''' <summary>
''' The single-property handler here and the machine-view handler below are separate delegates. Code
''' that waits for both must attach one handler to each event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_setting_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_setting_part_propertyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_settings_machine_viewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_settings_machine_viewCompletedEventArgs)

''' <summary>
''' This begins the production-report pair for machine summations; the _24_3_0 variant that follows
''' has its own argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_summation_production_report_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_summation_production_report_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_summation_production_report_machine_24_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_summation_production_report_machine_24_3_0CompletedEventArgs)

''' <summary>
''' A delegate can hold several methods. Attaching the same method twice makes it run twice, and
''' RemoveHandler removes one attachment only when both the method and its target object match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_type_by_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_type_by_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_part_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_typesCompletedEventArgs)

''' <summary>
''' The partial stop-reason handler and its _15_2_37 variant are distinct. Each receives only its
''' own operation's argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_partial_specific_stop_reason_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_partial_specific_stop_reason_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_partial_specific_stop_reason_info_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_partial_specific_stop_reason_info_15_2_37CompletedEventArgs)

''' <summary>
''' When several handlers are attached, a standard multicast invocation calls them in attachment
''' order. If one throws, the handlers after it are not called for that invocation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_bufferedCompletedEventArgs)

''' <summary>
''' ERP-sourced parts and buffered parts above are separate operations with separate completion
''' types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_from_erpCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_from_erpCompletedEventArgs)

''' <summary>
''' The description-based and part-number-based lookups below each come in a plain form and a _3_0_R
''' form, giving four handler types with four argument classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_info_part_descriptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_info_part_descriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_info_part_description_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_info_part_description_3_0_RCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_info_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_info_part_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_info_part_no_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_info_part_no_3_0_RCompletedEventArgs)

''' <summary>
''' This starts the machine production-report family, with _15_2_126 and _21_13_0 variants after it.
''' Each has its own argument type, and no variant's handler can be attached where another's is
''' expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_production_report_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_production_report_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_production_report_machine_15_2_126CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_production_report_machine_15_2_126CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_parts_production_report_machine_21_13_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_parts_production_report_machine_21_13_0CompletedEventArgs)

''' <summary>
''' The deveiations handler and the deviation_data handler on the next declaration have different
''' names and argument types. A search for one name does not turn up the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_performance_deveiationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_performance_deveiationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_performance_deviation_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_performance_deviation_dataCompletedEventArgs)

''' <summary>
''' The performance-monitor handler follows the same shape: the outcome is read from e, and sender
''' identifies the raising object only as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_performance_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_performance_monitorCompletedEventArgs)

''' <summary>
''' The three fenbenix handlers, for the overview row, the test overview and tests from work orders,
''' carry different argument types. A screen that waits for all three needs three subscriptions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_fenbenix_overview_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_fenbenix_overview_rowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_fenbenix_test_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_fenbenix_test_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_fenbenix_tests_from_work_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_fenbenix_tests_from_work_ordersCompletedEventArgs)

''' <summary>
''' Visual Basic identifiers ignore case. A later declaration spelled
''' fensavo_get_pickinglist_monitor… would clash with this one instead of making a new type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pickinglist_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pickinglist_MonitorCompletedEventArgs)

''' <summary>
''' These picking-list handlers use lowercase segments after pickinglist, unlike the Monitor handler
''' above. Their names stay distinct only because fensavo and errors differ from Monitor, not
''' because of case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pickinglist_fensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pickinglist_fensavoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pickinglist_errorsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pickinglist_errorsCompletedEventArgs)

''' <summary>
''' The plain pivot-graph handler and the pivot_plus record_no handler are independent types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pivot_graph_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_pivot_plus_pivot_graph_overview_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pivot_plus_pivot_graph_overview_record_noCompletedEventArgs)

''' <summary>
''' Completion of the cycle-time lookup for a started order is delivered only through this
''' delegate's argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_cycle_time_for_started_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_cycle_time_for_started_orderCompletedEventArgs)

''' <summary>
''' The identifier is used exactly as written, mixed case included. Under case-insensitive matching,
''' any other declaration differing only in letter case would clash with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_Pyramid_connectiontype7CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_Pyramid_connectiontype7CompletedEventArgs)

''' <summary>
''' This opens the planned-orders-by-machine family, the longest run in the file. It holds this base
''' form, six _16_1_ variants, six _2_3_ variants (one ending _MONITOR), eight _3_0_ variants, and
''' the _ds and specified_order forms, which together make twenty-three handler types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_15_2_115CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_15_2_115CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_13CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_13CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_37CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_52CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_52CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_54CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_54CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_56CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_56CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_16_1_62CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_16_1_62CompletedEventArgs)

''' <summary>
''' The _2_3_C handler and the _2_3_C_MONITOR handler below share a prefix but are unrelated types,
''' so attaching a handler of one to the other's event does not compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_FCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_FCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_2_3_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_2_3_GCompletedEventArgs)

''' <summary>
''' In the _3_0_ group, the _N and _N_2 handlers on later declarations are separate types as well.
''' Every suffix letter, and each added numeric segment, yields its own argument class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_CCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_DCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_ECompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_ECompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_N_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_N_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_OCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_3_0_SCompletedEventArgs)

''' <summary>
''' The _ds variant and the specified_order variant close the machine family. They follow the same
''' pairing rule, so their e types are fensavo_get_planned_orders_machine_dsCompletedEventArgs and
''' fensavo_get_planned_orders_machine_specified_orderCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_dsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_machine_specified_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_machine_specified_orderCompletedEventArgs)

''' <summary>
''' The monitor handlers, both the plain one and the one keyed by machine id, sit outside the
''' machine family and are matched only by their own argument types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_monitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_monitor_machine_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_monitor_machine_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_orders_with_priorityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_orders_with_priorityCompletedEventArgs)

''' <summary>
''' The work-order-details family has a base form, _2_5, _3_0, _3_1 and a work_order_no form. A
''' caller switching between them must change its handler's e type each time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_work_order_detailsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_work_order_detailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_work_order_details_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_work_order_details_2_5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_work_order_details_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_work_order_details_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_work_order_details_3_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_work_order_details_3_1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_planned_work_order_details_work_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_planned_work_order_details_work_order_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_preset_stop_reason_group_by_stop_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_preset_stop_reason_group_by_stop_codeCompletedEventArgs)

''' <summary>
''' The previous-card handler and its _16_1_118 variant are separate types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_prev_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prev_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_prev_card_no_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prev_card_no_16_1_118CompletedEventArgs)

''' <summary>
''' If a delegate variable of any of these types is Nothing, calling it directly throws, whereas
''' RaiseEvent on an event with no handlers does nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_previously_run_order_by_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_previously_run_order_by_toolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_printerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_printerCompletedEventArgs)

''' <summary>
''' The priority-overview handlers come in three forms: plain, _3_0 and _3_0_R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_priority_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_priority_overviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_priority_overview_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_priority_overview_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_priority_overview_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_priority_overview_3_0_RCompletedEventArgs)

''' <summary>
''' The process-headings pair, plain and _3_0, begins the process-value group that runs to the end
''' of the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_headingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_headingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_headings_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_headings_3_0CompletedEventArgs)

''' <summary>
''' The handler carrying address and limits and the limits-only handler below have separate argument
''' types, so one handler cannot serve both without relaxed conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_value_adress_and_limitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_value_adress_and_limitsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_value_limitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_value_limitsCompletedEventArgs)

''' <summary>
''' Process values come in a plain form, a _3_0 form and an address form. These are three delegate
''' types, each paired with its own argument class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_addressCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_addressCompletedEventArgs)

''' <summary>
''' The display-oriented process-value handlers exist in plain, _3_0 and _3_0_T forms, each bound to
''' its own argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_displayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_displayCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_display_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_display_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_display_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_display_3_0_TCompletedEventArgs)

''' <summary>
''' The final three declarations cover the export operation in plain, _3_0_N and _3_0_R forms. Like
''' every delegate here, each is a Sub taking sender and an operation-specific e, and each can be
''' replaced only by a delegate of the same type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_excel_exportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_excel_exportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_excel_export_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_excel_export_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>
Public Delegate Sub fensavo_get_process_values_for_excel_export_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_for_excel_export_3_0_RCompletedEventArgs)
