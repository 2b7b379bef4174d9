' Declares WebServiceAdmin, a SOAP client derived from SoapHttpClientProtocol. Each remote
' operation has a private SendOrPostCallback field and a public Completed event, paired by a
' shared name stem. In the event-based asynchronous pattern that SoapHttpClientProtocol supports,
' InvokeAsync calls a SendOrPostCallback when an asynchronous call completes, and a Completed
' event is how the outcome reaches caller code. The binding attribute fixes the SOAP binding name
' and namespace the service must recognize. XmlInclude for Object() lets XmlSerializer write
' object arrays held in Object-typed values. Option Strict Off applies to this file alone and
' allows late binding and implicit narrowing conversions that fail only at run time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceAdminSoap", [Namespace]:="http://service-admin.example/adminws/"), _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Object()))> _
Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Holds a System.Threading.SendOrPostCallback, a delegate that takes one Object argument and
    ''' returns nothing. The field has no initializer, so it reads Nothing until code inside this
    ''' class assigns it, and invoking it while it is Nothing throws a NullReferenceException.
    ''' Because the field is Private, code outside the class can neither read nor replace it and
    ''' deals only with the matching public Completed event. SendOrPostCallback is the callback type
    ''' that SoapHttpClientProtocol.InvokeAsync takes.
    ''' </summary>
    Private fensavo_update_BELVOZA_date_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so BELVOZA and belvoza name the same identifier.
    ''' Adding a member whose name differs from this one only in letter case causes a duplicate
    ''' declaration error instead of creating a new field. The same applies to the matching event
    ''' and handler type, so two operation names that differ only in case cannot both exist in this
    ''' class.
    ''' </summary>
    Private fensavo_save_BELVOZA_date_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This member ends in date_notes, not date_codes, so it does not share the stem of the update,
    ''' save and get members for date codes. Matching these fields to events or callers by the codes
    ''' stem alone misses it.
    ''' </summary>
    Private fensavo_delete_BELVOZA_date_notesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' recreate_history has no partners with the same stem. The other history names,
    ''' get_history_per_day and get_sf_history, share nothing with it after fensavo_ except the word
    ''' history, so a search by verb does not find all three. A delegate stored in a field keeps its
    ''' target object reachable for as long as this client instance is reachable.
    ''' </summary>
    Private fensavo_recreate_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Here stopreasons is written as one word, while other members spell stop_reason with an
    ''' underscore. A search for stop_reason therefore skips this field, get_user_stopreasons,
    ''' admin_get_available_user_stopreasons, get_available_stopreasons_for_machine_20_0_19 and the
    ''' automatic and auto stopreasons members. To find the whole set, search for both spellings.
    ''' </summary>
    Private fensavo_admin_get_available_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_history_per_dayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' perform_company_id_change and machine_id_change, declared much further down, both end in
    ''' id_change but start with different words. A search for id_change finds both. They remain
    ''' separate operations with separate fields and events.
    ''' </summary>
    Private fensavo_perform_company_id_changeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The code layout members mix number: get_code_layouts and update_code_layouts are plural,
    ''' while create_code_layout and delete_code_layout are singular. Code or searches that build
    ''' names as a verb plus code_layouts reach only the two plural members, and a pattern using
    ''' code_layout without the s matches all four.
    ''' </summary>
    Private fensavo_get_code_layoutsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_code_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_code_layoutsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_code_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Here admin comes at the end of the stem. It comes first in admin_get_available_stopreasons,
    ''' admin_get_available_user_stopreasons and admin_auto_stopreasons_get_when_stopreasons, and it
    ''' sits in the middle of update_internal_activity_schema_in_admin_15_2_85. A search anchored on
    ''' fensavo_admin_ finds only the admin-first names and misses this one.
    ''' </summary>
    Private fensavo_get_daytype_schedule_adminOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Default part settings use a shape several families here share: two list queries,
    ''' get_available and get_selected, followed by add and delete. No update member exists for this
    ''' stem. Each of the four has its own callback field, so the four calls can be pending at the
    ''' same time without sharing a slot.
    ''' </summary>
    Private fensavo_get_available_default_part_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_default_part_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_default_part_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_default_part_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These four members contain pivot_pivot_graph_overview and are distinct from the
    ''' pivot_graph_overview members further down. Each name has its own callback field and its own
    ''' event, so renaming or removing one of a similar-looking pair touches only that pair.
    ''' </summary>
    Private fensavo_save_pivot_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The copy member of the pivot_pivot family is plain. The copy members of the
    ''' pivot_graph_overview and sql_overview families carry _22_4_0, and the sql one adds own to
    ''' its stem (copy_own_sql_overview). A search for copy_pivot finds both pivot copies, and
    ''' searching for the suffix finds only the two _22_4_0 copies.
    ''' </summary>
    Private fensavo_copy_pivot_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pivot_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_pivot_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_units is the general units query. The property families have their own unit queries with
    ''' different stems: get_property_units, get_part_property_units, get_tool_property_units and
    ''' get_machine_machine_property_units. Each of those has its own field and event, so a handler
    ''' on get_units does not cover them.
    ''' </summary>
    Private fensavo_get_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Create and update exist both plain and with the _21_10_0 suffix, while get and delete are
    ''' plain only. A suffixed name is a separate operation with a separate field and event, not an
    ''' alias of the plain one.
    ''' </summary>
    Private fensavo_create_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_units_21_10_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_units_21_10_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' create_event_21_5_0 has no plain form and no get, update or delete partner with the same
    ''' stem in this class. A search for _event also finds the internal_activity_events members.
    ''' create_event is not a substring of create_internal_activity_events_16_1_68, so an exact
    ''' search keeps the two apart.
    ''' </summary>
    Private fensavo_create_event_21_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_erp_resource_from_machine_id and check_template_machine are single operations with no
    ''' create, update or delete partners here. Nothing in a SendOrPostCallback field records which
    ''' operation it belongs to, only its name. Every field in this class has the same delegate
    ''' type, so using the wrong one still compiles.
    ''' </summary>
    Private fensavo_get_erp_resource_from_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_template_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The target schedule family has get, save and delete but no update member, so save and delete
    ''' are its only writes. The three fields sit together and share one delegate type, so the
    ''' compiler cannot tell a save slot from a delete slot if they are mixed up.
    ''' </summary>
    Private fensavo_get_target_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_target_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_target_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' sf appears at different positions in several stems: get_sf_history,
    ''' update_machine_by_sf_settings and update_sf_machine_settings, the last two also with
    ''' _22_7_0. The stems do not sort together, so each must be searched for on its own, or with
    ''' _sf_ as the search text.
    ''' </summary>
    Private fensavo_get_sf_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_document_groups is a standalone query. Later names spell documents in full in
    ''' get_part_list_manually_linked_documents but shorten it to docs in get_manually_linked_docs
    ''' and delete_manually_linked_docs, so a search for document misses the two docs members.
    ''' </summary>
    Private fensavo_get_document_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The user stop-reason members come as single add and delete plus a delete_all and two list
    ''' queries. The delete_all member has its own callback and event, so a handler on
    ''' delete_user_stop_reason is not told when everything is removed.
    ''' </summary>
    Private fensavo_get_user_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_user_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_user_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_stop_reason_list_selected_itemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_admin_get_available_user_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_all_user_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The surveillance pair is download_surveillance_definitions and exec_surveillance_job. exec
    ''' is shortened here, while execute is spelled out in execute_json and execute_json_out, so a
    ''' search for execute misses exec_surveillance_job. Neither surveillance member has a get,
    ''' update or delete partner.
    ''' </summary>
    Private fensavo_download_surveillance_definitionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_exec_surveillance_jobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_widget_templates is plural and has a get verb. ws_template, a few fields down, is
    ''' singular and has no verb at all. Code that expects a verb right after fensavo_ does not
    ''' match ws_template, and gauge_records and assembly_part_is_assigned, declared later, have the
    ''' same verbless shape.
    ''' </summary>
    Private fensavo_get_widget_templatesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Measurement values have create, update and delete members but no get with the value stem.
    ''' The only measurement query is get_measurement_methods, which is plural and uses a different
    ''' noun, so a search for measurement_value does not find it.
    ''' </summary>
    Private fensavo_get_measurement_methodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_measurement_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_measurement_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_measurement_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ws_template is a single operation with no partners. Its field name has nothing before
    ''' template except ws, so a search for template also matches get_widget_templates and
    ''' check_template_machine.
    ''' </summary>
    Private fensavo_ws_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The default tool settings list queries carry the _16_1_123 suffix; the get_available one is
    ''' declared much further down. Add and delete for default tool settings, and all default part
    ''' setting members, are plain, so suffixes do not line up across this family.
    ''' </summary>
    Private fensavo_get_selected_default_tool_settings_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_default_tool_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_default_tool_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This plain update is for tool machine properties. The _16_1_121 update declared a few fields
    ''' down belongs to a different stem, tool_machine_setting_tool_type_property. Adding a suffix
    ''' to this name, or removing one from that name, gives a different operation rather than a
    ''' variant of the same one.
    ''' </summary>
    Private fensavo_update_tool_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_tool_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three property group queries exist with different stems: get_setting_property_group here,
    ''' and get_part_property_group and get_property_group later. None of them has a create, update
    ''' or delete partner in this class, and each has its own event.
    ''' </summary>
    Private fensavo_get_setting_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_tool_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_tool_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' create_tool_machine_setting_machine_property uses almost the same words as
    ''' create_tool_setting_tool_machine_property further down, in a different order. They are two
    ''' operations. The phrase machine_setting_machine_property also appears in the machine_machine
    ''' and plain machine setting families, so a search for it returns three families at once.
    ''' </summary>
    Private fensavo_create_tool_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_tool_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Several property families have only a suffixed _16_1_121 update: tool machine, machine
    ''' machine, part, machine part type and tool settings. Their create and delete members are
    ''' plain, so each family mixes plain and suffixed names.
    ''' </summary>
    Private fensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' delete_tool_machine_property starts with the same text as delete_tool, declared later, and
    ''' so do delete_tool_property and delete_tool_setting_tool_property. A search for
    ''' fensavo_delete_tool therefore finds several fields before reaching delete_tool itself.
    ''' Searching for the full name with OperationCompleted avoids that.
    ''' </summary>
    Private fensavo_delete_tool_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_available_property_tool_machines and get_selected_property_tool_machines put property
    ''' before tool_machines, the reverse of get_available_tool_machine_properties above. The same
    ''' swap appears for parts, tools, machine_machines and locked tools, so each of those families
    ''' has two pairs of list queries whose names differ only in word order.
    ''' </summary>
    Private fensavo_get_available_property_tool_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_property_tool_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' create_tool_setting_tool_machine_property and delete_tool_setting_tool_machine_property have
    ''' no update member with this stem. The nearby update with _16_1_121 has the stem
    ''' tool_machine_setting_tool_type_property, so it is not the update for this pair.
    ''' </summary>
    Private fensavo_create_tool_setting_tool_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_tool_setting_tool_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The machine_machine members are a separate family from the single-machine property members
    ''' declared later. The names differ only by the repeated word, so keep them apart when editing
    ''' or searching.
    ''' </summary>
    Private fensavo_update_machine_machine_property_16_1_107OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machine_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machine_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_machine_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_machine_property_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_property_machine_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_property_machine_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_machine_machine_property_16_1_107OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Setting input groups use plural stems for create_setting_input_groups and
    ''' update_setting_input_groups but a singular stem for delete_setting_input_group. The query,
    ''' get_setting_input_groups, is declared much later among the internal activity members, so
    ''' reading the family takes both places.
    ''' </summary>
    Private fensavo_create_setting_input_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_setting_input_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_setting_input_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_production_settings_in_input_group is a substring of
    ''' get_production_settings_not_in_input_group. In the same way,
    ''' select_production_setting_input_group is a substring of
    ''' deselect_production_setting_input_group. A search for in_input_group or for
    ''' select_production returns both members of the pair, so check the full name before wiring a
    ''' handler.
    ''' </summary>
    Private fensavo_get_production_settings_not_in_input_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_settings_in_input_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_select_production_setting_input_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_deselect_production_setting_input_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Machine coupling uses the available, selected, add and delete shape with no update member.
    ''' add is the verb here, as for default part and tool settings and the reason families, where
    ''' other families use create or save.
    ''' </summary>
    Private fensavo_get_available_machine_couplingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machine_couplingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_machine_couplingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_couplingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' delete_tool has no suffix. Tools are also listed by get_tools_3_0_D and get_active_tools,
    ''' and tool structures have their own create_tool_structure and remove_tool_structure, so
    ''' tool-related calls are spread over several unrelated stems.
    ''' </summary>
    Private fensavo_delete_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The locked tool members pair get_available and get_selected in both word orders. They then
    ''' have one create, create_locked_tool_setting_tool_property, and two deletes,
    ''' delete_locked_tool_setting_tools and delete_locked_tool_setting_properties. Creation has one
    ''' form and removal has two. A further query, get_locked_tool_properties_for_tool, is declared
    ''' after the report settings.
    ''' </summary>
    Private fensavo_get_available_locked_tool_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_locked_tool_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_locked_property_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_locked_property_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_locked_tool_setting_tool_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_locked_tool_setting_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_locked_tool_setting_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Report settings have get, delete and update but no save or create member.
    ''' update_next_report_run is a separate operation with its own field. get_report_list, declared
    ''' after the internal activity families, is another separate query that does not share the
    ''' report_settings stem.
    ''' </summary>
    Private fensavo_get_report_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_report_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_report_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_next_report_runOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_locked_tool_properties_for_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' copy_settings_machine is a plain copy operation with no partners. A search for copy_ also
    ''' finds the pivot_pivot, pivot_graph_overview and sql_overview copy members, which belong to
    ''' other families.
    ''' </summary>
    Private fensavo_copy_settings_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Ten save_internal_activity operations differ only by suffix. Each has its own callback field
    ''' and completion event, so code that waits on one suffix hears nothing when another completes.
    ''' </summary>
    Private fensavo_save_internal_activity_20_0_8OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_22_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_23_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_24_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_24_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_24_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_24_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_25_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The update family has a _24_0_0 member and no _23_4_0 one, the reverse of the save family
    ''' above. Both families have ten members, but they cannot be paired one to one by suffix.
    ''' </summary>
    Private fensavo_update_internal_activity_20_0_8OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_22_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_24_0_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_24_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_24_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_24_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_24_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_25_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_report_list ends in list like get_list, get_list_header, get_list_rows,
    ''' get_machine_lines_list and get_smartgrid_list. Searches for list-returning queries by suffix
    ''' therefore cross many families.
    ''' </summary>
    Private fensavo_get_report_listOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The machine stop-reason members pair machines-for-a-reason with reasons-for-a-machine, each
    ''' with add, delete and delete_all. The get_available queries exist both plain and with
    ''' _20_0_19, again as separate operations.
    ''' </summary>
    Private fensavo_add_machine_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_all_machine_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_machines_having_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machines_having_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_all_machines_having_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machines_having_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machines_having_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' delete_old_log_wsadmin and get_current_log_file, near the json members, are the two
    ''' log-related members. Their stems share only the word log, and wsadmin appears in no other
    ''' name.
    ''' </summary>
    Private fensavo_delete_old_log_wsadminOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This _20_0_9 name and the _20_0_9_2 name below share a prefix but are different operations.
    ''' A search for the shorter suffix also matches the longer one.
    ''' </summary>
    Private fensavo_create_checklist_line_20_0_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_20_0_9OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_certificate and delete_certificate exist plain only, while save and update exist plain
    ''' and with _20_0_19. The same _20_0_19 suffix appears on delete_message_group and on two
    ''' machine stop reason queries. A shared suffix is part of each name and does not connect those
    ''' operations in this class.
    ''' </summary>
    Private fensavo_get_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_certificate_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_certificate_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _20_0_9 selection trio of create, get and clear is independent of the _16_1_9 trio
    ''' further down. Each of the six names has its own field and event.
    ''' </summary>
    Private fensavo_create_internal_activity_selection_20_0_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_selection_20_0_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_internal_activity_selection_20_0_9OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_list is a prefix of get_list_header and get_list_rows, declared much further down, so a
    ''' search for fensavo_get_list returns three fields and three events. Only the full name
    ''' fensavo_get_listOperationCompleted refers to this field.
    ''' </summary>
    Private fensavo_get_listOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Declaration order here is not numeric: _22_5_0 and _22_3_0 come after _25_4_0. Position in
    ''' this list says nothing about which variant is newest or preferred.
    ''' </summary>
    Private fensavo_create_checklist_line_20_0_9_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_21_9_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_23_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_24_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_25_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_22_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_line_22_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The update list orders its suffixes differently from the create list above: _22_5_0 sits
    ''' before _23_4_0 here. Counting the _20_0_9 and _16_1_123 members declared elsewhere, each of
    ''' create and update has eleven variants.
    ''' </summary>
    Private fensavo_update_checklist_line_20_0_9_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_21_9_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_22_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_23_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_24_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_25_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_22_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The shift handover queries are get_shift_handover and get_shift_handover_header. The
    ''' schedule members delete_shift_handover_schedule, save_shift_handover_schedule and
    ''' update_shift_handover_schedule use the same handover word.
    ''' </summary>
    Private fensavo_get_shift_handoverOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_handover_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This query is spelled overhand, not handover, so a search for handover finds the other shift
    ''' members but not this field or its event. get_internal_activity_time_schedules, declared
    ''' next, also ends in schedules but belongs to the internal activity names.
    ''' </summary>
    Private fensavo_get_shift_overhand_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_time_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_shift_handover_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Save and update for shift handover schedules each come plain, with _20_0_15 and with
    ''' _20_0_21, three separate operations apiece. Delete is plain only.
    ''' </summary>
    Private fensavo_save_shift_handover_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_shift_handover_schedule_20_0_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_shift_handover_schedule_20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_handover_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_handover_schedule_20_0_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_handover_schedule_20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_BELVOZA_date_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Both the update_machine_by_sf_settings and update_sf_machine_settings stems exist plain and
    ''' with _22_7_0. These are four distinct operations, not two names for two.
    ''' </summary>
    Private fensavo_update_machine_by_sf_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_by_sf_settings_22_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sf_machine_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sf_machine_settings_22_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' clear_special_function_buffer and get_special_function_state, declared among the machine
    ''' line members, are the two special_function members. Neither has an update or save partner in
    ''' this class.
    ''' </summary>
    Private fensavo_clear_special_function_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This run of queries mixes name shapes. Most start with get_, but gauge_records has no verb,
    ''' and attention_get_three_step_indicator_records puts attention before get while
    ''' get_attention_PDF_records puts it after. Because identifiers ignore case,
    ''' get_attention_pdf_records written in lowercase refers to the same member.
    ''' </summary>
    Private fensavo_get_mixed_slidesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_smartgrid_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_smartchart_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_smart_web_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_PDF_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_gauge_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_four_pack_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_three_step_indicator_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Tool structures use remove_ rather than delete_, as do remove_assembly_instructor_opc_item
    ''' and remove_larm_code. A search for delete_ misses these three. get_tool_structures is plural
    ''' and create_tool_structure is singular.
    ''' </summary>
    Private fensavo_get_tool_structuresOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_tool_structureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_tool_structureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_insert_possibleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' productions_setting, with productions in the plural, starts both the saved_point_type and
    ''' the saved_point stems. Each has get, create, update and delete, eight plain operations in
    ''' all. saved_point is a prefix of saved_point_type, so a search for saved_point returns both
    ''' families. select_production_setting_input_group uses the singular production, so it is not
    ''' found by productions_setting.
    ''' </summary>
    Private fensavo_get_productions_setting_saved_point_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_productions_setting_saved_point_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_productions_setting_saved_point_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_productions_setting_saved_point_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_active_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_productions_setting_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_productions_setting_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_productions_setting_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_productions_setting_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Suffixes beginning 3_0 end in different characters: _3_0_S and _3_0_B here, _3_0 alone on
    ''' get_checklist_3_0, and _3_0_1, _3_0_N, _3_0_D, _3_0_K and _3_0_R further down. A suffix
    ''' alone does not identify an operation. _3_0_S is on both get_internal_activities and
    ''' get_checklist_lines_checklist_id, and _3_0_N is on both dratenex_get_all_stop_reason_list
    ''' and get_users.
    ''' </summary>
    Private fensavo_get_internal_activities_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_no_list_searchable_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_type_without_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The internal activity schema members are get and delete plain, create with _15_2_85, and an
    ''' update whose stem adds in_admin: update_internal_activity_schema_in_admin_15_2_85. A search
    ''' for update_internal_activity_schema still finds it, but a pattern of verb plus
    ''' internal_activity_schema plus suffix does not.
    ''' </summary>
    Private fensavo_get_internal_activity_schemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setting_input_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_internal_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _16_1_122 save and update internal activity members sit apart from the larger suffixed
    ''' families above. They are further separate operations with their own callbacks.
    ''' </summary>
    Private fensavo_update_internal_activity_16_1_122OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_16_1_122OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Process-related stems vary. This one says process_parameters, while others say
    ''' process_value_group, process_values_sorted, process_value_limits and
    ''' process_value_module_settings. Only the process_value names share a fragment, and this query
    ''' has no write partners.
    ''' </summary>
    Private fensavo_get_machine_process_parameters_for_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_schema_15_2_85OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_internal_activity_schemaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_process_value_group is declared here, apart from create_process_value_group,
    ''' update_process_value_group and delete_process_value_group further down. Together they form a
    ''' plain four-member family split across two places.
    ''' </summary>
    Private fensavo_get_process_value_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The checklist id query repeats checklist inside its stem and ends in _3_0_S.
    ''' delete_checklist is a prefix of delete_checklist_line, so a search for delete_checklist
    ''' returns both. get_checklist_3_0 and these deletes sit outside the numbered create and update
    ''' checklist line families.
    ''' </summary>
    Private fensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_checklist_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' delete_conditions, create_conditions and update_conditions are plural, while the only query,
    ''' get_condition, is singular. A search for conditions misses get_condition, and a search for
    ''' condition finds all four.
    ''' </summary>
    Private fensavo_delete_conditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These _16_1_123 checklist line members belong with the create and update families declared
    ''' earlier. They are still their own operations, even though they are declared here.
    ''' </summary>
    Private fensavo_create_checklist_line_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_line_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_internal_activity_events and delete_internal_activity_events are plain, while create and
    ''' update carry _16_1_68. delete_internal_activity is a prefix of both
    ''' delete_internal_activity_events and delete_internal_activity_schema, so a search for it
    ''' returns three fields.
    ''' </summary>
    Private fensavo_get_internal_activity_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_distinct_partOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_internal_activities_all and get_internal_activities_3_0_S use the plural activities.
    ''' Most internal activity members use activity, and internal_activity is not a substring of
    ''' internal_activities, so a search for internal_activity misses both of these queries.
    ''' </summary>
    Private fensavo_get_internal_activities_allOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_events_16_1_68OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_events_16_1_68OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_internal_activity_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This _16_1_9 selection trio is independent of the _20_0_9 trio declared earlier.
    ''' </summary>
    Private fensavo_get_internal_activity_selection_16_1_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_internal_activity_selection_16_1_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_selection_16_1_9OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' rename_internal_activity_file is the only member whose stem starts with rename_. Its stem
    ''' ends in file, while the file storage members further down use files and file_to_db.
    ''' </summary>
    Private fensavo_rename_internal_activity_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The opc item stem is plural in get_assembly_opc_items and update_assembly_opc_items but
    ''' singular in remove_assembly_instructor_opc_item. That remove name also adds instructor, a
    ''' word no other member uses. Assembly removal uses remove_ here but delete_ for assigned parts
    ''' and articles.
    ''' </summary>
    Private fensavo_get_assembly_opc_itemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_assembly_instructor_opc_itemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_assembly_opc_itemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_assembly_assigned_parts_machine and get_assigned_part_per_machine both contain assigned
    ''' and machine, but only the first starts with assembly and uses parts in the plural.
    ''' assembly_part_is_assigned has no verb. A search for assembly_assigned finds the first query
    ''' and the create and delete members, but not get_assigned_part_per_machine or
    ''' assembly_part_is_assigned.
    ''' </summary>
    Private fensavo_get_assembly_assigned_parts_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_assembly_assigned_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_assembly_assigned_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assigned_part_per_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' update_assembly_instructions_2 ends in _2 rather than a dotted-number suffix, and no plain
    ''' update_assembly_instructions exists beside it. The article members next to it form a plain
    ''' get, create, update and delete set.
    ''' </summary>
    Private fensavo_update_assembly_instructions_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_assembly_articlesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_assembly_articlesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_assembly_articlesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_articlesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_assembly_part_is_assignedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_sortedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The item members, with get_machine_opc_action_item_list, and the action members, with
    ''' get_machine_opc_action_list, form two families whose names differ only by _item. A search
    ''' for machine_opc_action returns both, eight fields and eight events in all.
    ''' </summary>
    Private fensavo_get_machine_opc_action_item_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_opc_action_itemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_opc_action_itemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_machine_opc_action_itemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Get exists only as _16_1_1 and delete only plain, while update and create each have _16_1_77
    ''' and _22_5_0 forms. That makes six separate process value limit operations.
    ''' </summary>
    Private fensavo_get_process_value_limits_16_1_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_process_value_limits_16_1_77OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_process_value_limits_22_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_process_value_limits_16_1_77OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_process_value_limits_22_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_process_value_limitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_opc_action_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_process_value_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_process_value_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_process_value_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_opc_actionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_opc_actionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_machine_opc_actionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_machine_id_changeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The part property create and update use _16_1_107, the same suffix as the machine_machine
    ''' property create and update, while the part setting update uses _16_1_121. A suffix is
    ''' attached to each operation rather than to a family, so a search by suffix returns members of
    ''' several families.
    ''' </summary>
    Private fensavo_update_part_property_16_1_107OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_part_property_16_1_107OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_part_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_part_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_part_setting_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_part_setting_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_setting_part_property_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_property_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_property_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_property_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' update_property_16_1_64 and create_property_16_1_64 carry a suffix no other stem uses.
    ''' get_properties, get_property_group, delete_property and get_property_units are plain. The
    ''' machine setting members declared among them share words with the machine_machine family but
    ''' are a separate family.
    ''' </summary>
    Private fensavo_update_property_16_1_64OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_property_16_1_64OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machine_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' create, delete and update for machine_setting_machine_property are all plain. The
    ''' machine_machine_setting_machine_property family has a plain create and delete but an update
    ''' with _16_1_121. update_machine_setting_part_type_property_16_1_121 is another stem again, so
    ''' this family has two update operations with different stems.
    ''' </summary>
    Private fensavo_create_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_property_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The tool property create and update carry _16_1_105, a suffix no other stem uses.
    ''' delete_tool_setting_tool_property is plain, and its update carries _16_1_121, like the other
    ''' setting property updates.
    ''' </summary>
    Private fensavo_update_tool_property_16_1_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_tool_property_16_1_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_tool_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_tool_propertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_tool_setting_tool_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_setting_tool_property_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_tool_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_property_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_property_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_property_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_default_tool_settings_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' execute_json is a prefix of execute_json_out, and debounce_json_out shares the _json_out
    ''' ending. compiled_ws_version, declared next, is a single query with no partners.
    ''' </summary>
    Private fensavo_execute_json_outOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_jsonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_debounce_json_outOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_compiled_ws_versionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_log_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Delete, save and update each exist plain and with _22_6_0; get is plain only. That gives
    ''' seven company settings operations, each with its own field and event.
    ''' </summary>
    Private fensavo_delete_general_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_general_company_settings_22_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_general_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_general_company_settings_22_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_general_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_general_company_settings_22_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_general_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The statistic group members, delete, save, update and get, are all plain and singular. save
    ''' stands where many other families use create, so a search for create_ misses how statistic
    ''' groups are added.
    ''' </summary>
    Private fensavo_delete_statistic_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_statistic_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_statistic_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistic_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Suffixes vary inside the message group family. Delete has _20_0_19, save has _23_6_0, and
    ''' update has v23_6_0 with a leading v, so the update and save variants do not share a literal
    ''' suffix.
    ''' </summary>
    Private fensavo_delete_message_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_message_group_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_message_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_message_group_v23_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_message_group_23_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_message_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_message_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The message group users members are get, get_nogroup, save plain and with _24_1_0, delete,
    ''' delete_all and update. delete_message_group_users_all puts all at the end, while the stop
    ''' and scrap reason families put delete_all first, so a search for delete_all_ misses it.
    ''' </summary>
    Private fensavo_get_message_group_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_message_group_users_nogroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_message_group_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_message_group_users_24_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_message_group_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_message_group_users_allOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_message_group_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' update_process_value_module_settings and get_process_value_module_settings include
    ''' process_value, but save_module_settings and delete_module_settings do not. A search for
    ''' process_value_module finds two of the four, and a search for module_settings finds all four.
    ''' </summary>
    Private fensavo_update_process_value_module_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_module_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_module_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_value_module_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_machine_lines_list is plural, while delete_machine_line and save_machine_line are
    ''' singular. get_machine_list_3_0_1 has the stem machine_list, which is not a substring of
    ''' machine_lines_list, so a search for machine_line does not return it.
    ''' </summary>
    Private fensavo_get_machine_lines_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_machine_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_3_0_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_special_function_stateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The automatic stop reason query and delete use automatic, while create and update use auto.
    ''' A search for automatic_stopreasons finds two members. auto_stopreasons finds the other two
    ''' plus admin_auto_stopreasons_get_when_stopreasons. The get, create and update members carry
    ''' _16_1_97, and the delete is plain. The condition members are declared among them but have
    ''' their own stems.
    ''' </summary>
    Private fensavo_get_automatic_stopreasons_16_1_97OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_conditionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_automatic_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_auto_stopreasons_16_1_97OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_conditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_auto_stopreasons_16_1_97OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_conditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the only field whose name starts with dratenex_ instead of fensavo_, and its event
    ''' and handler type use the same prefix. Any search or code that selects members by the
    ''' fensavo_ prefix skips this operation.
    ''' </summary>
    Private dratenex_get_all_stop_reason_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The list header has get, create, delete and update, all plain. List rows have one query,
    ''' get_list_rows, plus the create and update row families below. header is singular and rows is
    ''' plural in the two query names.
    ''' </summary>
    Private fensavo_get_list_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_list_rowsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_list_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_list_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_list_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Create and update for list rows each exist plain, with _20_0_10 and with _21_11_0, six
    ''' operations in all. Delete is plain only.
    ''' </summary>
    Private fensavo_create_list_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_list_row_20_0_10OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_list_row_21_11_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_list_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_list_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_list_row_20_0_10OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_list_row_21_11_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The scrap-reason members mirror the stop-reason shape: reasons for a machine and machines
    ''' for a reason, each with add, delete and delete_all. Here both sides also have get_available
    ''' and get_selected queries.
    ''' </summary>
    Private fensavo_get_available_machine_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machine_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_machine_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_all_machine_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machines_having_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_selected_machines_having_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_machines_having_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machines_having_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_all_machines_having_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Manually linked docs have get and delete only. get_part_list_manually_linked_documents
    ''' spells documents in full, so a search for manually_linked_docs misses it and a search for
    ''' manually_linked finds all three. get_tools_3_0_D is declared between them and belongs to
    ''' none of these stems.
    ''' </summary>
    Private fensavo_get_manually_linked_docsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_manually_linked_docsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tools_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_list_manually_linked_documentsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_part_type, get_language, load_languages_for_translations and
    ''' update_multiple_translations are each single operations. No other stem starts with load_.
    ''' language is singular in get_language and plural in load_languages_for_translations.
    ''' </summary>
    Private fensavo_get_part_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_languageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_languages_for_translationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_multiple_translationsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The sql_overview and pivot_graph_overview families mix plain, _3_0_R, _20_0_27, _22_4_0 and
    ''' _16_1_0 suffixes. The pairing differs by operation; for example, the copy operations exist
    ''' only as _22_4_0.
    ''' </summary>
    Private fensavo_delete_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_sql_overview_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_sql_overview_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_copy_own_sql_overview_22_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pivot_graph_overview_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_copy_pivot_graph_overview_22_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sql_overview_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sql_overview_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pivot_graph_overview_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_overview_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pivot_graph_overview_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_overview_16_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pivot_graph_overview_16_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_pivot_plus_pivot_graph_overview contains pivot_plus_pivot, a third spelling beside
    ''' pivot_pivot_graph_overview and plain pivot_graph_overview. All three contain
    ''' pivot_graph_overview, so a search for that text returns every pivot member at once.
    ''' </summary>
    Private fensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' update_user_defined_sql_16_1_91 and delete_user_defined_sql are the only user_defined_sql
    ''' members, with no get or create. A search for sql also returns the sql_overview family.
    ''' </summary>
    Private fensavo_update_user_defined_sql_16_1_91OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_user_defined_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The ODBC data source members, get, create, update and delete, are all plain and singular,
    ''' like the list_header family. Each still has its own field.
    ''' </summary>
    Private fensavo_get_odbc_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_odbc_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_odbc_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_odbc_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_users_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_alarm_user_settings and update_alarm_user_settings form a plain pair.
    ''' get_machine_alarm_codes is plural, while its removal counterpart is named remove_larm_code,
    ''' with larm and a singular code, so a search for alarm_code does not reach the removal member.
    ''' </summary>
    Private fensavo_get_alarm_user_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_alarm_user_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_alarm_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_larm_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The file storage query and the generic file update have unrelated stems. _16_1_108 appears
    ''' on update_generic_file_to_db and on no other name. A search for file also returns
    ''' rename_internal_activity_file and get_current_log_file.
    ''' </summary>
    Private fensavo_get_file_storage_files_by_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_generic_file_to_db_16_1_108OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_recipes and delete_recipes are plain, while update_recipes_16_1_36 is suffixed.
    ''' get_part_list_3_0_K is declared between them but is not part of the recipe stem.
    ''' </summary>
    Private fensavo_get_recipesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_list_3_0_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_recipes_16_1_36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_recipesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' delete_performance_deviation_group is singular and get_performance_deviation_groups is
    ''' plural, and the code members split the same way. create_update_performance_deviation_code
    ''' joins two verbs in one name: a single operation where other families have separate create
    ''' and update members.
    ''' </summary>
    Private fensavo_delete_performance_deviation_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_performance_deviation_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_performance_deviation_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_update_performance_deviation_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_performance_deviation_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' get_deviation_settings_machines and update_machine_by_deviation_code leave out performance,
    ''' so a search for performance_deviation misses them. The update_machine_by_ prefix also starts
    ''' update_machine_by_sf_settings, so a search for it crosses families.
    ''' </summary>
    Private fensavo_get_deviation_settings_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_by_deviation_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each event below pairs by stem with a field above, and its handler type is that stem plus
    ''' CompletedEventHandler. A rename must change the field, the event and the handler type
    ''' together to keep them paired. Raising an event with no handler attached does nothing, so a
    ''' missing AddHandler or Handles clause drops the result silently instead of failing. Handlers
    ''' run in the order they were attached, and an exception thrown by one stops the later ones
    ''' from running. SoapHttpClientProtocol's asynchronous completion is posted through the
    ''' SynchronizationContext that was current when the call began. A call started on a UI thread
    ''' therefore completes on that thread, and a long-running handler there blocks the UI.
    ''' </summary>
    Public Event fensavo_update_BELVOZA_date_codesCompleted As fensavo_update_BELVOZA_date_codesCompletedEventHandler
    
    ''' <summary>
    ''' A Handles clause for this or any event below works only on a variable declared WithEvents
    ''' whose type is this class. When such a variable is assigned a new instance, Visual Basic
    ''' detaches the Handles methods from the old instance and attaches them to the new one, so
    ''' replacing the client keeps handlers wired.
    ''' </summary>
    Public Event fensavo_save_BELVOZA_date_codesCompleted As fensavo_save_BELVOZA_date_codesCompletedEventHandler
    
    ''' <summary>
    ''' The event name follows its field and ends in date_notes. A Handles clause naming
    ''' fensavo_delete_BELVOZA_date_codesCompleted does not compile, because no event with that name
    ''' is declared in this class.
    ''' </summary>
    Public Event fensavo_delete_BELVOZA_date_notesCompleted As fensavo_delete_BELVOZA_date_notesCompletedEventHandler
    
    Public Event fensavo_recreate_historyCompleted As fensavo_recreate_historyCompletedEventHandler
    
    Public Event fensavo_admin_get_available_stopreasonsCompleted As fensavo_admin_get_available_stopreasonsCompletedEventHandler
    
    Public Event fensavo_get_history_per_dayCompleted As fensavo_get_history_per_dayCompletedEventHandler
    
    Public Event fensavo_perform_company_id_changeCompleted As fensavo_perform_company_id_changeCompletedEventHandler
    
    Public Event fensavo_get_code_layoutsCompleted As fensavo_get_code_layoutsCompletedEventHandler
    
    Public Event fensavo_create_code_layoutCompleted As fensavo_create_code_layoutCompletedEventHandler
    
    Public Event fensavo_update_code_layoutsCompleted As fensavo_update_code_layoutsCompletedEventHandler
    
    Public Event fensavo_delete_code_layoutCompleted As fensavo_delete_code_layoutCompletedEventHandler
    
    Public Event fensavo_get_daytype_schedule_adminCompleted As fensavo_get_daytype_schedule_adminCompletedEventHandler
    
    Public Event fensavo_get_available_default_part_settingsCompleted As fensavo_get_available_default_part_settingsCompletedEventHandler
    
    Public Event fensavo_get_selected_default_part_settingsCompleted As fensavo_get_selected_default_part_settingsCompletedEventHandler
    
    Public Event fensavo_add_default_part_settingCompleted As fensavo_add_default_part_settingCompletedEventHandler
    
    Public Event fensavo_delete_default_part_settingCompleted As fensavo_delete_default_part_settingCompletedEventHandler
    
    Public Event fensavo_save_pivot_pivot_graph_overviewCompleted As fensavo_save_pivot_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_copy_pivot_pivot_graph_overviewCompleted As fensavo_copy_pivot_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_update_pivot_pivot_graph_overviewCompleted As fensavo_update_pivot_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_delete_pivot_pivot_graph_overviewCompleted As fensavo_delete_pivot_pivot_graph_overviewCompletedEventHandler
    
    ''' <summary>
    ''' Events belong to each instance: handlers attached to one WebServiceAdmin object do not run
    ''' when another instance finishes the same operation. Code that creates a fresh client per call
    ''' must attach handlers to that new instance. Attaching before the call starts avoids a race
    ''' when completions are not posted back to the calling thread.
    ''' </summary>
    Public Event fensavo_get_unitsCompleted As fensavo_get_unitsCompletedEventHandler
    
    Public Event fensavo_create_unitsCompleted As fensavo_create_unitsCompletedEventHandler
    
    Public Event fensavo_create_units_21_10_0Completed As fensavo_create_units_21_10_0CompletedEventHandler
    
    Public Event fensavo_update_unitsCompleted As fensavo_update_unitsCompletedEventHandler
    
    Public Event fensavo_update_units_21_10_0Completed As fensavo_update_units_21_10_0CompletedEventHandler
    
    Public Event fensavo_delete_unitsCompleted As fensavo_delete_unitsCompletedEventHandler
    
    Public Event fensavo_create_event_21_5_0Completed As fensavo_create_event_21_5_0CompletedEventHandler
    
    Public Event fensavo_get_erp_resource_from_machine_idCompleted As fensavo_get_erp_resource_from_machine_idCompletedEventHandler
    
    Public Event fensavo_check_template_machineCompleted As fensavo_check_template_machineCompletedEventHandler
    
    ''' <summary>
    ''' Attaching the same handler twice with AddHandler makes it run twice for each completion, and
    ''' RemoveHandler removes one attachment at a time. Wiring code that can run more than once per
    ''' instance should make sure it attaches only once.
    ''' </summary>
    Public Event fensavo_get_target_schedulesCompleted As fensavo_get_target_schedulesCompletedEventHandler
    
    Public Event fensavo_save_target_schedulesCompleted As fensavo_save_target_schedulesCompletedEventHandler
    
    Public Event fensavo_delete_target_schedulesCompleted As fensavo_delete_target_schedulesCompletedEventHandler
    
    Public Event fensavo_get_sf_historyCompleted As fensavo_get_sf_historyCompletedEventHandler
    
    Public Event fensavo_get_document_groupsCompleted As fensavo_get_document_groupsCompletedEventHandler
    
    Public Event fensavo_get_user_stopreasonsCompleted As fensavo_get_user_stopreasonsCompletedEventHandler
    
    Public Event fensavo_add_user_stop_reasonCompleted As fensavo_add_user_stop_reasonCompletedEventHandler
    
    ''' <summary>
    ''' A handler attached with AddHandler and a lambda cannot be detached by RemoveHandler with a
    ''' second lambda that looks the same, because each lambda creates a new delegate. Store the
    ''' delegate in a variable if it has to be removed later.
    ''' </summary>
    Public Event fensavo_delete_user_stop_reasonCompleted As fensavo_delete_user_stop_reasonCompletedEventHandler
    
    Public Event fensavo_get_user_stop_reason_list_selected_itemsCompleted As fensavo_get_user_stop_reason_list_selected_itemsCompletedEventHandler
    
    Public Event fensavo_admin_get_available_user_stopreasonsCompleted As fensavo_admin_get_available_user_stopreasonsCompletedEventHandler
    
    Public Event fensavo_delete_all_user_stop_reasonsCompleted As fensavo_delete_all_user_stop_reasonsCompletedEventHandler
    
    Public Event fensavo_download_surveillance_definitionsCompleted As fensavo_download_surveillance_definitionsCompletedEventHandler
    
    Public Event fensavo_exec_surveillance_jobCompleted As fensavo_exec_surveillance_jobCompletedEventHandler
    
    Public Event fensavo_get_widget_templatesCompleted As fensavo_get_widget_templatesCompletedEventHandler
    
    Public Event fensavo_get_measurement_methodsCompleted As fensavo_get_measurement_methodsCompletedEventHandler
    
    Public Event fensavo_create_measurement_valueCompleted As fensavo_create_measurement_valueCompletedEventHandler
    
    Public Event fensavo_update_measurement_valueCompleted As fensavo_update_measurement_valueCompletedEventHandler
    
    Public Event fensavo_delete_measurement_valueCompleted As fensavo_delete_measurement_valueCompletedEventHandler
    
    Public Event fensavo_ws_templateCompleted As fensavo_ws_templateCompletedEventHandler
    
    Public Event fensavo_get_selected_default_tool_settings_16_1_123Completed As fensavo_get_selected_default_tool_settings_16_1_123CompletedEventHandler
    
    Public Event fensavo_add_default_tool_settingCompleted As fensavo_add_default_tool_settingCompletedEventHandler
    
    Public Event fensavo_delete_default_tool_settingCompleted As fensavo_delete_default_tool_settingCompletedEventHandler
    
    ''' <summary>
    ''' While a handler is attached, the client holds a reference to the handler's target object. A
    ''' form or other object wired to a long-lived client therefore stays reachable until
    ''' RemoveHandler runs or the client itself becomes unreachable.
    ''' </summary>
    Public Event fensavo_update_tool_machine_propertyCompleted As fensavo_update_tool_machine_propertyCompletedEventHandler
    
    Public Event fensavo_get_tool_machine_propertiesCompleted As fensavo_get_tool_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_create_tool_machine_propertyCompleted As fensavo_create_tool_machine_propertyCompletedEventHandler
    
    Public Event fensavo_get_setting_property_groupCompleted As fensavo_get_setting_property_groupCompletedEventHandler
    
    Public Event fensavo_get_available_tool_machine_propertiesCompleted As fensavo_get_available_tool_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_tool_machine_propertiesCompleted As fensavo_get_selected_tool_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_create_tool_machine_setting_machine_propertyCompleted As fensavo_create_tool_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_delete_tool_machine_setting_machine_propertyCompleted As fensavo_delete_tool_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_update_tool_machine_setting_tool_type_property_16_1_121Completed As fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEventHandler
    
    Public Event fensavo_delete_tool_machine_propertyCompleted As fensavo_delete_tool_machine_propertyCompletedEventHandler
    
    Public Event fensavo_get_available_property_tool_machinesCompleted As fensavo_get_available_property_tool_machinesCompletedEventHandler
    
    Public Event fensavo_get_selected_property_tool_machinesCompleted As fensavo_get_selected_property_tool_machinesCompletedEventHandler
    
    Public Event fensavo_create_tool_setting_tool_machine_propertyCompleted As fensavo_create_tool_setting_tool_machine_propertyCompletedEventHandler
    
    Public Event fensavo_delete_tool_setting_tool_machine_propertyCompleted As fensavo_delete_tool_setting_tool_machine_propertyCompletedEventHandler
    
    Public Event fensavo_update_machine_machine_property_16_1_107Completed As fensavo_update_machine_machine_property_16_1_107CompletedEventHandler
    
    Public Event fensavo_get_available_machine_machine_propertiesCompleted As fensavo_get_available_machine_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_machine_machine_propertiesCompleted As fensavo_get_selected_machine_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_create_machine_machine_setting_machine_propertyCompleted As fensavo_create_machine_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_delete_machine_machine_setting_machine_propertyCompleted As fensavo_delete_machine_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_update_machine_machine_setting_machine_property_16_1_121Completed As fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEventHandler
    
    Public Event fensavo_delete_machine_machine_propertyCompleted As fensavo_delete_machine_machine_propertyCompletedEventHandler
    
    Public Event fensavo_get_machine_machine_property_unitsCompleted As fensavo_get_machine_machine_property_unitsCompletedEventHandler
    
    Public Event fensavo_get_available_property_machine_machinesCompleted As fensavo_get_available_property_machine_machinesCompletedEventHandler
    
    Public Event fensavo_get_selected_property_machine_machinesCompleted As fensavo_get_selected_property_machine_machinesCompletedEventHandler
    
    Public Event fensavo_get_machine_machine_propertiesCompleted As fensavo_get_machine_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_create_machine_machine_property_16_1_107Completed As fensavo_create_machine_machine_property_16_1_107CompletedEventHandler
    
    ''' <summary>
    ''' Only code inside this class can use RaiseEvent on these events. A class that inherits
    ''' WebServiceAdmin can attach handlers but cannot raise them directly. Visual Basic also
    ''' creates a hidden field named after each event with Event appended, so a member named
    ''' fensavo_create_setting_input_groupsCompletedEvent would clash with it.
    ''' </summary>
    Public Event fensavo_create_setting_input_groupsCompleted As fensavo_create_setting_input_groupsCompletedEventHandler
    
    Public Event fensavo_update_setting_input_groupsCompleted As fensavo_update_setting_input_groupsCompletedEventHandler
    
    Public Event fensavo_delete_setting_input_groupCompleted As fensavo_delete_setting_input_groupCompletedEventHandler
    
    Public Event fensavo_get_production_settings_not_in_input_groupCompleted As fensavo_get_production_settings_not_in_input_groupCompletedEventHandler
    
    Public Event fensavo_get_production_settings_in_input_groupCompleted As fensavo_get_production_settings_in_input_groupCompletedEventHandler
    
    Public Event fensavo_select_production_setting_input_groupCompleted As fensavo_select_production_setting_input_groupCompletedEventHandler
    
    Public Event fensavo_deselect_production_setting_input_groupCompleted As fensavo_deselect_production_setting_input_groupCompletedEventHandler
    
    Public Event fensavo_get_available_machine_couplingCompleted As fensavo_get_available_machine_couplingCompletedEventHandler
    
    Public Event fensavo_get_selected_machine_couplingCompleted As fensavo_get_selected_machine_couplingCompletedEventHandler
    
    Public Event fensavo_add_machine_couplingCompleted As fensavo_add_machine_couplingCompletedEventHandler
    
    Public Event fensavo_delete_machine_couplingCompleted As fensavo_delete_machine_couplingCompletedEventHandler
    
    ''' <summary>
    ''' When a call starts on a thread with no SynchronizationContext, such as a thread-pool thread
    ''' or a console program, the default context queues completions to the thread pool. Two calls
    ''' can then complete on different threads at the same time, so handlers that touch shared state
    ''' need their own locking.
    ''' </summary>
    Public Event fensavo_delete_toolCompleted As fensavo_delete_toolCompletedEventHandler
    
    Public Event fensavo_get_available_locked_tool_propertiesCompleted As fensavo_get_available_locked_tool_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_locked_tool_propertiesCompleted As fensavo_get_selected_locked_tool_propertiesCompletedEventHandler
    
    Public Event fensavo_get_available_locked_property_toolsCompleted As fensavo_get_available_locked_property_toolsCompletedEventHandler
    
    Public Event fensavo_get_selected_locked_property_toolsCompleted As fensavo_get_selected_locked_property_toolsCompletedEventHandler
    
    Public Event fensavo_create_locked_tool_setting_tool_propertyCompleted As fensavo_create_locked_tool_setting_tool_propertyCompletedEventHandler
    
    Public Event fensavo_delete_locked_tool_setting_toolsCompleted As fensavo_delete_locked_tool_setting_toolsCompletedEventHandler
    
    Public Event fensavo_delete_locked_tool_setting_propertiesCompleted As fensavo_delete_locked_tool_setting_propertiesCompletedEventHandler
    
    ''' <summary>
    ''' An exception that escapes a handler running on a thread-pool thread is unhandled and ends
    ''' the process. Under a Windows Forms context it surfaces on the UI thread's message loop
    ''' instead. A handler should catch what it can handle itself.
    ''' </summary>
    Public Event fensavo_get_report_settingsCompleted As fensavo_get_report_settingsCompletedEventHandler
    
    Public Event fensavo_delete_report_settingsCompleted As fensavo_delete_report_settingsCompletedEventHandler
    
    Public Event fensavo_update_report_settingsCompleted As fensavo_update_report_settingsCompletedEventHandler
    
    Public Event fensavo_update_next_report_runCompleted As fensavo_update_next_report_runCompletedEventHandler
    
    Public Event fensavo_get_locked_tool_properties_for_toolCompleted As fensavo_get_locked_tool_properties_for_toolCompletedEventHandler
    
    Public Event fensavo_copy_settings_machineCompleted As fensavo_copy_settings_machineCompletedEventHandler
    
    ''' <summary>
    ''' A handler hears only the event it is attached to. Covering every internal activity save and
    ''' update completion takes 22 attachments: 10 save and 10 update here, plus the _16_1_122 pair
    ''' further down. Under relaxed delegate conversion, one method with no parameters can be
    ''' attached to all of them, but it then cannot read any result.
    ''' </summary>
    Public Event fensavo_save_internal_activity_20_0_8Completed As fensavo_save_internal_activity_20_0_8CompletedEventHandler
    
    ''' <summary>
    ''' SoapHttpClientProtocol tracks pending asynchronous calls by the userState object passed when
    ''' a call starts. Starting another call while a pending one holds the same state object is
    ''' rejected. CancelAsync finds the call to cancel by that same object, so concurrent calls need
    ''' distinct state objects.
    ''' </summary>
    Public Event fensavo_save_internal_activity_20_0_14Completed As fensavo_save_internal_activity_20_0_14CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_21_12_0Completed As fensavo_save_internal_activity_21_12_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_22_8_0Completed As fensavo_save_internal_activity_22_8_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_23_4_0Completed As fensavo_save_internal_activity_23_4_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_24_1_0Completed As fensavo_save_internal_activity_24_1_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_24_4_0Completed As fensavo_save_internal_activity_24_4_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_24_5_0Completed As fensavo_save_internal_activity_24_5_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_24_6_0Completed As fensavo_save_internal_activity_24_6_0CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_25_3_0Completed As fensavo_save_internal_activity_25_3_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_20_0_8Completed As fensavo_update_internal_activity_20_0_8CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_20_0_14Completed As fensavo_update_internal_activity_20_0_14CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_21_12_0Completed As fensavo_update_internal_activity_21_12_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_22_8_0Completed As fensavo_update_internal_activity_22_8_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_24_0_0Completed As fensavo_update_internal_activity_24_0_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_24_1_0Completed As fensavo_update_internal_activity_24_1_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_24_4_0Completed As fensavo_update_internal_activity_24_4_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_24_5_0Completed As fensavo_update_internal_activity_24_5_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_24_6_0Completed As fensavo_update_internal_activity_24_6_0CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_25_3_0Completed As fensavo_update_internal_activity_25_3_0CompletedEventHandler
    
    ''' <summary>
    ''' WithEvents can be used only on fields at class or module level, not on local variables
    ''' inside a method. A client created as a local variable must therefore be wired with
    ''' AddHandler, because a Handles clause cannot refer to it.
    ''' </summary>
    Public Event fensavo_get_report_listCompleted As fensavo_get_report_listCompletedEventHandler
    
    Public Event fensavo_add_machine_stop_reasonCompleted As fensavo_add_machine_stop_reasonCompletedEventHandler
    
    Public Event fensavo_delete_machine_stop_reasonCompleted As fensavo_delete_machine_stop_reasonCompletedEventHandler
    
    Public Event fensavo_delete_all_machine_stop_reasonsCompleted As fensavo_delete_all_machine_stop_reasonsCompletedEventHandler
    
    Public Event fensavo_add_machines_having_stop_reasonCompleted As fensavo_add_machines_having_stop_reasonCompletedEventHandler
    
    Public Event fensavo_delete_machines_having_stop_reasonCompleted As fensavo_delete_machines_having_stop_reasonCompletedEventHandler
    
    Public Event fensavo_delete_all_machines_having_stop_reasonCompleted As fensavo_delete_all_machines_having_stop_reasonCompletedEventHandler
    
    Public Event fensavo_get_available_machines_having_stop_reasonCompleted As fensavo_get_available_machines_having_stop_reasonCompletedEventHandler
    
    Public Event fensavo_get_available_machines_having_stop_reason_20_0_19Completed As fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEventHandler
    
    Public Event fensavo_get_available_stopreasons_for_machine_20_0_19Completed As fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEventHandler
    
    Public Event fensavo_get_selected_machines_having_stop_reasonCompleted As fensavo_get_selected_machines_having_stop_reasonCompletedEventHandler
    
    Public Event fensavo_delete_old_log_wsadminCompleted As fensavo_delete_old_log_wsadminCompletedEventHandler
    
    ''' <summary>
    ''' Checklist line creation completes through eleven separate events: this one, the nine
    ''' suffixed ones below it and the _16_1_123 one further down. Update likewise has eleven. A
    ''' Handles clause must name the exact event, suffix included.
    ''' </summary>
    Public Event fensavo_create_checklist_line_20_0_9Completed As fensavo_create_checklist_line_20_0_9CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_20_0_9Completed As fensavo_update_checklist_line_20_0_9CompletedEventHandler
    
    ''' <summary>
    ''' One method can list several events in a single Handles clause, separated by commas, as long
    ''' as its signature is compatible with every handler type named. The plain and _20_0_19
    ''' certificate events are written that way when one method should serve both.
    ''' </summary>
    Public Event fensavo_get_certificateCompleted As fensavo_get_certificateCompletedEventHandler
    
    Public Event fensavo_delete_certificateCompleted As fensavo_delete_certificateCompletedEventHandler
    
    Public Event fensavo_save_certificateCompleted As fensavo_save_certificateCompletedEventHandler
    
    Public Event fensavo_save_certificate_20_0_19Completed As fensavo_save_certificate_20_0_19CompletedEventHandler
    
    Public Event fensavo_update_certificateCompleted As fensavo_update_certificateCompletedEventHandler
    
    Public Event fensavo_update_certificate_20_0_19Completed As fensavo_update_certificate_20_0_19CompletedEventHandler
    
    Public Event fensavo_create_internal_activity_selection_20_0_9Completed As fensavo_create_internal_activity_selection_20_0_9CompletedEventHandler
    
    Public Event fensavo_get_internal_activity_selection_20_0_9Completed As fensavo_get_internal_activity_selection_20_0_9CompletedEventHandler
    
    Public Event fensavo_clear_internal_activity_selection_20_0_9Completed As fensavo_clear_internal_activity_selection_20_0_9CompletedEventHandler
    
    ''' <summary>
    ''' fensavo_get_listCompleted shares its first characters with fensavo_get_list_headerCompleted
    ''' and fensavo_get_list_rowsCompleted, so completion lists and text searches show all three.
    ''' The event wired to must be the exact one for the call that was started.
    ''' </summary>
    Public Event fensavo_get_listCompleted As fensavo_get_listCompletedEventHandler
    
    Public Event fensavo_create_checklist_line_20_0_9_2Completed As fensavo_create_checklist_line_20_0_9_2CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_20_0_14Completed As fensavo_create_checklist_line_20_0_14CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_21_9_0Completed As fensavo_create_checklist_line_21_9_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_21_12_0Completed As fensavo_create_checklist_line_21_12_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_23_4_0Completed As fensavo_create_checklist_line_23_4_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_24_5_0Completed As fensavo_create_checklist_line_24_5_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_25_4_0Completed As fensavo_create_checklist_line_25_4_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_22_5_0Completed As fensavo_create_checklist_line_22_5_0CompletedEventHandler
    
    Public Event fensavo_create_checklist_line_22_3_0Completed As fensavo_create_checklist_line_22_3_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_20_0_9_2Completed As fensavo_update_checklist_line_20_0_9_2CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_20_0_14Completed As fensavo_update_checklist_line_20_0_14CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_21_9_0Completed As fensavo_update_checklist_line_21_9_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_21_12_0Completed As fensavo_update_checklist_line_21_12_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_22_5_0Completed As fensavo_update_checklist_line_22_5_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_23_4_0Completed As fensavo_update_checklist_line_23_4_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_24_5_0Completed As fensavo_update_checklist_line_24_5_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_25_4_0Completed As fensavo_update_checklist_line_25_4_0CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_22_3_0Completed As fensavo_update_checklist_line_22_3_0CompletedEventHandler
    
    Public Event fensavo_get_shift_handoverCompleted As fensavo_get_shift_handoverCompletedEventHandler
    
    Public Event fensavo_get_shift_handover_headerCompleted As fensavo_get_shift_handover_headerCompletedEventHandler
    
    ''' <summary>
    ''' This event carries overhand, like its field, so wiring code that searches for handover finds
    ''' the other shift events but not this one.
    ''' </summary>
    Public Event fensavo_get_shift_overhand_schedulesCompleted As fensavo_get_shift_overhand_schedulesCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_time_schedulesCompleted As fensavo_get_internal_activity_time_schedulesCompletedEventHandler
    
    Public Event fensavo_delete_shift_handover_scheduleCompleted As fensavo_delete_shift_handover_scheduleCompletedEventHandler
    
    Public Event fensavo_save_shift_handover_scheduleCompleted As fensavo_save_shift_handover_scheduleCompletedEventHandler
    
    Public Event fensavo_save_shift_handover_schedule_20_0_15Completed As fensavo_save_shift_handover_schedule_20_0_15CompletedEventHandler
    
    Public Event fensavo_save_shift_handover_schedule_20_0_21Completed As fensavo_save_shift_handover_schedule_20_0_21CompletedEventHandler
    
    Public Event fensavo_update_shift_handover_scheduleCompleted As fensavo_update_shift_handover_scheduleCompletedEventHandler
    
    Public Event fensavo_update_shift_handover_schedule_20_0_15Completed As fensavo_update_shift_handover_schedule_20_0_15CompletedEventHandler
    
    Public Event fensavo_update_shift_handover_schedule_20_0_21Completed As fensavo_update_shift_handover_schedule_20_0_21CompletedEventHandler
    
    ''' <summary>
    ''' This get event for date codes is declared far from the update and save events for the same
    ''' stem at the top of the list. Declaration order does not group events by stem.
    ''' </summary>
    Public Event fensavo_get_BELVOZA_date_codesCompleted As fensavo_get_BELVOZA_date_codesCompletedEventHandler
    
    Public Event fensavo_update_machine_by_sf_settingsCompleted As fensavo_update_machine_by_sf_settingsCompletedEventHandler
    
    Public Event fensavo_update_machine_by_sf_settings_22_7_0Completed As fensavo_update_machine_by_sf_settings_22_7_0CompletedEventHandler
    
    Public Event fensavo_update_sf_machine_settingsCompleted As fensavo_update_sf_machine_settingsCompletedEventHandler
    
    Public Event fensavo_update_sf_machine_settings_22_7_0Completed As fensavo_update_sf_machine_settings_22_7_0CompletedEventHandler
    
    Public Event fensavo_clear_special_function_bufferCompleted As fensavo_clear_special_function_bufferCompletedEventHandler
    
    Public Event fensavo_get_mixed_slidesCompleted As fensavo_get_mixed_slidesCompletedEventHandler
    
    Public Event fensavo_get_smartgrid_listCompleted As fensavo_get_smartgrid_listCompletedEventHandler
    
    Public Event fensavo_get_smartchart_listCompleted As fensavo_get_smartchart_listCompletedEventHandler
    
    Public Event fensavo_get_smart_web_recordsCompleted As fensavo_get_smart_web_recordsCompletedEventHandler
    
    Public Event fensavo_get_attention_PDF_recordsCompleted As fensavo_get_attention_PDF_recordsCompletedEventHandler
    
    ''' <summary>
    ''' fensavo_gauge_recordsCompleted has no get_ after the prefix. Code that builds event names as
    ''' fensavo_get_ plus a stem plus Completed, for example to wire handlers by name through
    ''' reflection, does not find it.
    ''' </summary>
    Public Event fensavo_gauge_recordsCompleted As fensavo_gauge_recordsCompletedEventHandler
    
    Public Event fensavo_get_four_pack_recordsCompleted As fensavo_get_four_pack_recordsCompletedEventHandler
    
    Public Event fensavo_attention_get_three_step_indicator_recordsCompleted As fensavo_attention_get_three_step_indicator_recordsCompletedEventHandler
    
    Public Event fensavo_get_tool_structuresCompleted As fensavo_get_tool_structuresCompletedEventHandler
    
    Public Event fensavo_create_tool_structureCompleted As fensavo_create_tool_structureCompletedEventHandler
    
    Public Event fensavo_remove_tool_structureCompleted As fensavo_remove_tool_structureCompletedEventHandler
    
    Public Event fensavo_get_tool_insert_possibleCompleted As fensavo_get_tool_insert_possibleCompletedEventHandler
    
    Public Event fensavo_get_productions_setting_saved_point_typeCompleted As fensavo_get_productions_setting_saved_point_typeCompletedEventHandler
    
    Public Event fensavo_create_productions_setting_saved_point_typeCompleted As fensavo_create_productions_setting_saved_point_typeCompletedEventHandler
    
    Public Event fensavo_update_productions_setting_saved_point_typeCompleted As fensavo_update_productions_setting_saved_point_typeCompletedEventHandler
    
    Public Event fensavo_delete_productions_setting_saved_point_typeCompleted As fensavo_delete_productions_setting_saved_point_typeCompletedEventHandler
    
    ''' <summary>
    ''' The four saved_point_type events are declared before get_active_toolsCompleted and the four
    ''' saved_point events after it. In the second group, create comes before get. Declaration order
    ''' has no effect on when events fire: each fires when its own call completes.
    ''' </summary>
    Public Event fensavo_get_active_toolsCompleted As fensavo_get_active_toolsCompletedEventHandler
    
    Public Event fensavo_create_productions_setting_saved_pointCompleted As fensavo_create_productions_setting_saved_pointCompletedEventHandler
    
    Public Event fensavo_get_productions_setting_saved_pointCompleted As fensavo_get_productions_setting_saved_pointCompletedEventHandler
    
    Public Event fensavo_update_productions_setting_saved_pointCompleted As fensavo_update_productions_setting_saved_pointCompletedEventHandler
    
    Public Event fensavo_delete_productions_setting_saved_pointCompleted As fensavo_delete_productions_setting_saved_pointCompletedEventHandler
    
    Public Event fensavo_get_internal_activities_3_0_SCompleted As fensavo_get_internal_activities_3_0_SCompletedEventHandler
    
    Public Event fensavo_get_part_no_list_searchable_3_0_BCompleted As fensavo_get_part_no_list_searchable_3_0_BCompletedEventHandler
    
    Public Event fensavo_get_checklist_3_0Completed As fensavo_get_checklist_3_0CompletedEventHandler
    
    Public Event fensavo_get_internal_activity_type_without_machineCompleted As fensavo_get_internal_activity_type_without_machineCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_schemaCompleted As fensavo_get_internal_activity_schemaCompletedEventHandler
    
    Public Event fensavo_get_setting_input_groupsCompleted As fensavo_get_setting_input_groupsCompletedEventHandler
    
    Public Event fensavo_delete_internal_activityCompleted As fensavo_delete_internal_activityCompletedEventHandler
    
    ''' <summary>
    ''' The _16_1_122 events declare update before save, the reverse of the save-then-update order
    ''' of the larger internal activity event families above.
    ''' </summary>
    Public Event fensavo_update_internal_activity_16_1_122Completed As fensavo_update_internal_activity_16_1_122CompletedEventHandler
    
    Public Event fensavo_save_internal_activity_16_1_122Completed As fensavo_save_internal_activity_16_1_122CompletedEventHandler
    
    Public Event fensavo_get_machine_process_parameters_for_companyCompleted As fensavo_get_machine_process_parameters_for_companyCompletedEventHandler
    
    Public Event fensavo_create_internal_activity_schema_15_2_85Completed As fensavo_create_internal_activity_schema_15_2_85CompletedEventHandler
    
    Public Event fensavo_update_internal_activity_schema_in_admin_15_2_85Completed As fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEventHandler
    
    Public Event fensavo_delete_internal_activity_schemaCompleted As fensavo_delete_internal_activity_schemaCompletedEventHandler
    
    Public Event fensavo_get_process_value_groupCompleted As fensavo_get_process_value_groupCompletedEventHandler
    
    Public Event fensavo_get_checklist_lines_checklist_id_3_0_SCompleted As fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEventHandler
    
    Public Event fensavo_delete_checklist_lineCompleted As fensavo_delete_checklist_lineCompletedEventHandler
    
    Public Event fensavo_delete_conditionsCompleted As fensavo_delete_conditionsCompletedEventHandler
    
    Public Event fensavo_create_checklist_line_16_1_123Completed As fensavo_create_checklist_line_16_1_123CompletedEventHandler
    
    Public Event fensavo_update_checklist_line_16_1_123Completed As fensavo_update_checklist_line_16_1_123CompletedEventHandler
    
    Public Event fensavo_delete_checklistCompleted As fensavo_delete_checklistCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_eventsCompleted As fensavo_get_internal_activity_eventsCompletedEventHandler
    
    Public Event fensavo_get_distinct_partCompleted As fensavo_get_distinct_partCompletedEventHandler
    
    Public Event fensavo_get_internal_activities_allCompleted As fensavo_get_internal_activities_allCompletedEventHandler
    
    Public Event fensavo_update_internal_activity_events_16_1_68Completed As fensavo_update_internal_activity_events_16_1_68CompletedEventHandler
    
    Public Event fensavo_create_internal_activity_events_16_1_68Completed As fensavo_create_internal_activity_events_16_1_68CompletedEventHandler
    
    Public Event fensavo_delete_internal_activity_eventsCompleted As fensavo_delete_internal_activity_eventsCompletedEventHandler
    
    Public Event fensavo_get_internal_activity_selection_16_1_9Completed As fensavo_get_internal_activity_selection_16_1_9CompletedEventHandler
    
    Public Event fensavo_clear_internal_activity_selection_16_1_9Completed As fensavo_clear_internal_activity_selection_16_1_9CompletedEventHandler
    
    Public Event fensavo_create_internal_activity_selection_16_1_9Completed As fensavo_create_internal_activity_selection_16_1_9CompletedEventHandler
    
    Public Event fensavo_rename_internal_activity_fileCompleted As fensavo_rename_internal_activity_fileCompletedEventHandler
    
    Public Event fensavo_get_assembly_opc_itemsCompleted As fensavo_get_assembly_opc_itemsCompletedEventHandler
    
    Public Event fensavo_remove_assembly_instructor_opc_itemCompleted As fensavo_remove_assembly_instructor_opc_itemCompletedEventHandler
    
    Public Event fensavo_update_assembly_opc_itemsCompleted As fensavo_update_assembly_opc_itemsCompletedEventHandler
    
    Public Event fensavo_get_assembly_assigned_parts_machineCompleted As fensavo_get_assembly_assigned_parts_machineCompletedEventHandler
    
    Public Event fensavo_delete_assembly_assigned_partsCompleted As fensavo_delete_assembly_assigned_partsCompletedEventHandler
    
    Public Event fensavo_create_assembly_assigned_partsCompleted As fensavo_create_assembly_assigned_partsCompletedEventHandler
    
    Public Event fensavo_get_assigned_part_per_machineCompleted As fensavo_get_assigned_part_per_machineCompletedEventHandler
    
    Public Event fensavo_update_assembly_instructions_2Completed As fensavo_update_assembly_instructions_2CompletedEventHandler
    
    Public Event fensavo_update_assembly_articlesCompleted As fensavo_update_assembly_articlesCompletedEventHandler
    
    Public Event fensavo_create_assembly_articlesCompleted As fensavo_create_assembly_articlesCompletedEventHandler
    
    Public Event fensavo_delete_assembly_articlesCompleted As fensavo_delete_assembly_articlesCompletedEventHandler
    
    Public Event fensavo_get_assembly_articlesCompleted As fensavo_get_assembly_articlesCompletedEventHandler
    
    ''' <summary>
    ''' fensavo_assembly_part_is_assignedCompleted has no verb before assembly, unlike the other
    ''' assembly events, so a search for fensavo_get_assembly or fensavo_update_assembly does not
    ''' include it.
    ''' </summary>
    Public Event fensavo_assembly_part_is_assignedCompleted As fensavo_assembly_part_is_assignedCompletedEventHandler
    
    Public Event fensavo_get_process_values_sortedCompleted As fensavo_get_process_values_sortedCompletedEventHandler
    
    Public Event fensavo_get_machine_opc_action_item_listCompleted As fensavo_get_machine_opc_action_item_listCompletedEventHandler
    
    Public Event fensavo_delete_machine_opc_action_itemCompleted As fensavo_delete_machine_opc_action_itemCompletedEventHandler
    
    Public Event fensavo_update_machine_opc_action_itemCompleted As fensavo_update_machine_opc_action_itemCompletedEventHandler
    
    Public Event fensavo_create_machine_opc_action_itemCompleted As fensavo_create_machine_opc_action_itemCompletedEventHandler
    
    Public Event fensavo_get_process_value_limits_16_1_1Completed As fensavo_get_process_value_limits_16_1_1CompletedEventHandler
    
    Public Event fensavo_update_process_value_limits_16_1_77Completed As fensavo_update_process_value_limits_16_1_77CompletedEventHandler
    
    Public Event fensavo_update_process_value_limits_22_5_0Completed As fensavo_update_process_value_limits_22_5_0CompletedEventHandler
    
    Public Event fensavo_create_process_value_limits_16_1_77Completed As fensavo_create_process_value_limits_16_1_77CompletedEventHandler
    
    Public Event fensavo_create_process_value_limits_22_5_0Completed As fensavo_create_process_value_limits_22_5_0CompletedEventHandler
    
    Public Event fensavo_delete_process_value_limitsCompleted As fensavo_delete_process_value_limitsCompletedEventHandler
    
    Public Event fensavo_get_machine_opc_action_listCompleted As fensavo_get_machine_opc_action_listCompletedEventHandler
    
    Public Event fensavo_create_process_value_groupCompleted As fensavo_create_process_value_groupCompletedEventHandler
    
    Public Event fensavo_update_process_value_groupCompleted As fensavo_update_process_value_groupCompletedEventHandler
    
    Public Event fensavo_delete_process_value_groupCompleted As fensavo_delete_process_value_groupCompletedEventHandler
    
    Public Event fensavo_delete_machine_opc_actionCompleted As fensavo_delete_machine_opc_actionCompletedEventHandler
    
    Public Event fensavo_update_machine_opc_actionCompleted As fensavo_update_machine_opc_actionCompletedEventHandler
    
    Public Event fensavo_create_machine_opc_actionCompleted As fensavo_create_machine_opc_actionCompletedEventHandler
    
    Public Event fensavo_machine_id_changeCompleted As fensavo_machine_id_changeCompletedEventHandler
    
    Public Event fensavo_update_part_property_16_1_107Completed As fensavo_update_part_property_16_1_107CompletedEventHandler
    
    Public Event fensavo_create_part_property_16_1_107Completed As fensavo_create_part_property_16_1_107CompletedEventHandler
    
    Public Event fensavo_get_part_property_groupCompleted As fensavo_get_part_property_groupCompletedEventHandler
    
    Public Event fensavo_get_available_part_propertiesCompleted As fensavo_get_available_part_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_part_propertiesCompleted As fensavo_get_selected_part_propertiesCompletedEventHandler
    
    Public Event fensavo_create_part_setting_part_propertyCompleted As fensavo_create_part_setting_part_propertyCompletedEventHandler
    
    Public Event fensavo_delete_part_setting_part_propertyCompleted As fensavo_delete_part_setting_part_propertyCompletedEventHandler
    
    Public Event fensavo_update_part_setting_part_property_16_1_121Completed As fensavo_update_part_setting_part_property_16_1_121CompletedEventHandler
    
    Public Event fensavo_delete_part_propertyCompleted As fensavo_delete_part_propertyCompletedEventHandler
    
    Public Event fensavo_get_part_property_unitsCompleted As fensavo_get_part_property_unitsCompletedEventHandler
    
    Public Event fensavo_get_available_property_partsCompleted As fensavo_get_available_property_partsCompletedEventHandler
    
    Public Event fensavo_get_selected_property_partsCompleted As fensavo_get_selected_property_partsCompletedEventHandler
    
    Public Event fensavo_get_part_propertiesCompleted As fensavo_get_part_propertiesCompletedEventHandler
    
    Public Event fensavo_update_property_16_1_64Completed As fensavo_update_property_16_1_64CompletedEventHandler
    
    Public Event fensavo_get_propertiesCompleted As fensavo_get_propertiesCompletedEventHandler
    
    Public Event fensavo_create_property_16_1_64Completed As fensavo_create_property_16_1_64CompletedEventHandler
    
    Public Event fensavo_get_property_groupCompleted As fensavo_get_property_groupCompletedEventHandler
    
    Public Event fensavo_get_available_machine_propertiesCompleted As fensavo_get_available_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_machine_propertiesCompleted As fensavo_get_selected_machine_propertiesCompletedEventHandler
    
    Public Event fensavo_create_machine_setting_machine_propertyCompleted As fensavo_create_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_delete_machine_setting_machine_propertyCompleted As fensavo_delete_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_update_machine_setting_machine_propertyCompleted As fensavo_update_machine_setting_machine_propertyCompletedEventHandler
    
    Public Event fensavo_update_machine_setting_part_type_property_16_1_121Completed As fensavo_update_machine_setting_part_type_property_16_1_121CompletedEventHandler
    
    Public Event fensavo_delete_propertyCompleted As fensavo_delete_propertyCompletedEventHandler
    
    Public Event fensavo_get_property_unitsCompleted As fensavo_get_property_unitsCompletedEventHandler
    
    Public Event fensavo_update_tool_property_16_1_105Completed As fensavo_update_tool_property_16_1_105CompletedEventHandler
    
    Public Event fensavo_get_tool_propertiesCompleted As fensavo_get_tool_propertiesCompletedEventHandler
    
    Public Event fensavo_create_tool_property_16_1_105Completed As fensavo_create_tool_property_16_1_105CompletedEventHandler
    
    Public Event fensavo_get_available_tool_propertiesCompleted As fensavo_get_available_tool_propertiesCompletedEventHandler
    
    Public Event fensavo_get_selected_tool_propertiesCompleted As fensavo_get_selected_tool_propertiesCompletedEventHandler
    
    Public Event fensavo_delete_tool_setting_tool_propertyCompleted As fensavo_delete_tool_setting_tool_propertyCompletedEventHandler
    
    Public Event fensavo_update_tool_setting_tool_property_16_1_121Completed As fensavo_update_tool_setting_tool_property_16_1_121CompletedEventHandler
    
    Public Event fensavo_delete_tool_propertyCompleted As fensavo_delete_tool_propertyCompletedEventHandler
    
    Public Event fensavo_get_tool_property_unitsCompleted As fensavo_get_tool_property_unitsCompletedEventHandler
    
    Public Event fensavo_get_available_property_toolsCompleted As fensavo_get_available_property_toolsCompletedEventHandler
    
    Public Event fensavo_get_selected_property_toolsCompleted As fensavo_get_selected_property_toolsCompletedEventHandler
    
    Public Event fensavo_get_available_default_tool_settings_16_1_123Completed As fensavo_get_available_default_tool_settings_16_1_123CompletedEventHandler
    
    ''' <summary>
    ''' A search for execute_json returns both fensavo_execute_jsonCompleted and
    ''' fensavo_execute_json_outCompleted, along with both fields. debounce_json_outCompleted shares
    ''' only the _json_out part.
    ''' </summary>
    Public Event fensavo_execute_json_outCompleted As fensavo_execute_json_outCompletedEventHandler
    
    Public Event fensavo_execute_jsonCompleted As fensavo_execute_jsonCompletedEventHandler
    
    Public Event fensavo_debounce_json_outCompleted As fensavo_debounce_json_outCompletedEventHandler
    
    Public Event fensavo_compiled_ws_versionCompleted As fensavo_compiled_ws_versionCompletedEventHandler
    
    Public Event fensavo_get_current_log_fileCompleted As fensavo_get_current_log_fileCompletedEventHandler
    
    Public Event fensavo_delete_general_company_settingsCompleted As fensavo_delete_general_company_settingsCompletedEventHandler
    
    Public Event fensavo_delete_general_company_settings_22_6_0Completed As fensavo_delete_general_company_settings_22_6_0CompletedEventHandler
    
    Public Event fensavo_save_general_company_settingsCompleted As fensavo_save_general_company_settingsCompletedEventHandler
    
    Public Event fensavo_save_general_company_settings_22_6_0Completed As fensavo_save_general_company_settings_22_6_0CompletedEventHandler
    
    Public Event fensavo_update_general_company_settingsCompleted As fensavo_update_general_company_settingsCompletedEventHandler
    
    Public Event fensavo_update_general_company_settings_22_6_0Completed As fensavo_update_general_company_settings_22_6_0CompletedEventHandler
    
    Public Event fensavo_get_general_company_settingsCompleted As fensavo_get_general_company_settingsCompletedEventHandler
    
    Public Event fensavo_delete_statistic_groupCompleted As fensavo_delete_statistic_groupCompletedEventHandler
    
    Public Event fensavo_save_statistic_groupCompleted As fensavo_save_statistic_groupCompletedEventHandler
    
    Public Event fensavo_update_statistic_groupCompleted As fensavo_update_statistic_groupCompletedEventHandler
    
    Public Event fensavo_get_statistic_groupCompleted As fensavo_get_statistic_groupCompletedEventHandler
    
    ''' <summary>
    ''' The message group events follow the field suffixes exactly, including v23_6_0 on update and
    ''' 23_6_0 on save. A handler bound by name pattern has to allow for both forms.
    ''' </summary>
    Public Event fensavo_delete_message_groupCompleted As fensavo_delete_message_groupCompletedEventHandler
    
    Public Event fensavo_delete_message_group_20_0_19Completed As fensavo_delete_message_group_20_0_19CompletedEventHandler
    
    Public Event fensavo_update_message_groupCompleted As fensavo_update_message_groupCompletedEventHandler
    
    Public Event fensavo_update_message_group_v23_6_0Completed As fensavo_update_message_group_v23_6_0CompletedEventHandler
    
    Public Event fensavo_save_message_group_23_6_0Completed As fensavo_save_message_group_23_6_0CompletedEventHandler
    
    Public Event fensavo_save_message_groupCompleted As fensavo_save_message_groupCompletedEventHandler
    
    Public Event fensavo_get_message_groupCompleted As fensavo_get_message_groupCompletedEventHandler
    
    ''' <summary>
    ''' The seven message group user events follow the field names exactly: get, get_nogroup, save
    ''' plain and _24_1_0, delete, delete_users_all and update. users_all appears only on the delete
    ''' event.
    ''' </summary>
    Public Event fensavo_get_message_group_usersCompleted As fensavo_get_message_group_usersCompletedEventHandler
    
    Public Event fensavo_get_message_group_users_nogroupCompleted As fensavo_get_message_group_users_nogroupCompletedEventHandler
    
    Public Event fensavo_save_message_group_usersCompleted As fensavo_save_message_group_usersCompletedEventHandler
    
    Public Event fensavo_save_message_group_users_24_1_0Completed As fensavo_save_message_group_users_24_1_0CompletedEventHandler
    
    Public Event fensavo_delete_message_group_usersCompleted As fensavo_delete_message_group_usersCompletedEventHandler
    
    Public Event fensavo_delete_message_group_users_allCompleted As fensavo_delete_message_group_users_allCompletedEventHandler
    
    Public Event fensavo_update_message_group_usersCompleted As fensavo_update_message_group_usersCompletedEventHandler
    
    Public Event fensavo_update_process_value_module_settingsCompleted As fensavo_update_process_value_module_settingsCompletedEventHandler
    
    Public Event fensavo_save_module_settingsCompleted As fensavo_save_module_settingsCompletedEventHandler
    
    Public Event fensavo_delete_module_settingsCompleted As fensavo_delete_module_settingsCompletedEventHandler
    
    Public Event fensavo_get_process_value_module_settingsCompleted As fensavo_get_process_value_module_settingsCompletedEventHandler
    
    Public Event fensavo_get_machine_lines_listCompleted As fensavo_get_machine_lines_listCompletedEventHandler
    
    Public Event fensavo_delete_machine_lineCompleted As fensavo_delete_machine_lineCompletedEventHandler
    
    Public Event fensavo_save_machine_lineCompleted As fensavo_save_machine_lineCompletedEventHandler
    
    Public Event fensavo_get_machine_list_3_0_1Completed As fensavo_get_machine_list_3_0_1CompletedEventHandler
    
    Public Event fensavo_get_special_function_stateCompleted As fensavo_get_special_function_stateCompletedEventHandler
    
    Public Event fensavo_get_automatic_stopreasons_16_1_97Completed As fensavo_get_automatic_stopreasons_16_1_97CompletedEventHandler
    
    Public Event fensavo_get_conditionCompleted As fensavo_get_conditionCompletedEventHandler
    
    Public Event fensavo_delete_automatic_stopreasonsCompleted As fensavo_delete_automatic_stopreasonsCompletedEventHandler
    
    Public Event fensavo_create_auto_stopreasons_16_1_97Completed As fensavo_create_auto_stopreasons_16_1_97CompletedEventHandler
    
    Public Event fensavo_create_conditionsCompleted As fensavo_create_conditionsCompletedEventHandler
    
    Public Event fensavo_update_auto_stopreasons_16_1_97Completed As fensavo_update_auto_stopreasons_16_1_97CompletedEventHandler
    
    Public Event fensavo_update_conditionsCompleted As fensavo_update_conditionsCompletedEventHandler
    
    ''' <summary>
    ''' This event keeps the dratenex_ prefix of its field. Wiring that selects events by the
    ''' fensavo_ prefix, whether by hand or in code, misses it.
    ''' </summary>
    Public Event dratenex_get_all_stop_reason_list_3_0_NCompleted As dratenex_get_all_stop_reason_list_3_0_NCompletedEventHandler
    
    Public Event fensavo_admin_auto_stopreasons_get_when_stopreasonsCompleted As fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventHandler
    
    ''' <summary>
    ''' The list header events come before the list row events. fensavo_get_list_headerCompleted and
    ''' fensavo_get_list_rowsCompleted are separate from fensavo_get_listCompleted, declared much
    ''' earlier.
    ''' </summary>
    Public Event fensavo_get_list_headerCompleted As fensavo_get_list_headerCompletedEventHandler
    
    Public Event fensavo_get_list_rowsCompleted As fensavo_get_list_rowsCompletedEventHandler
    
    Public Event fensavo_create_list_headerCompleted As fensavo_create_list_headerCompletedEventHandler
    
    Public Event fensavo_delete_list_headerCompleted As fensavo_delete_list_headerCompletedEventHandler
    
    Public Event fensavo_update_list_headerCompleted As fensavo_update_list_headerCompletedEventHandler
    
    Public Event fensavo_create_list_rowCompleted As fensavo_create_list_rowCompletedEventHandler
    
    Public Event fensavo_create_list_row_20_0_10Completed As fensavo_create_list_row_20_0_10CompletedEventHandler
    
    Public Event fensavo_create_list_row_21_11_0Completed As fensavo_create_list_row_21_11_0CompletedEventHandler
    
    Public Event fensavo_delete_list_rowCompleted As fensavo_delete_list_rowCompletedEventHandler
    
    Public Event fensavo_update_list_rowCompleted As fensavo_update_list_rowCompletedEventHandler
    
    Public Event fensavo_update_list_row_20_0_10Completed As fensavo_update_list_row_20_0_10CompletedEventHandler
    
    Public Event fensavo_update_list_row_21_11_0Completed As fensavo_update_list_row_21_11_0CompletedEventHandler
    
    Public Event fensavo_get_available_machine_scrap_reasonsCompleted As fensavo_get_available_machine_scrap_reasonsCompletedEventHandler
    
    Public Event fensavo_get_selected_machine_scrap_reasonsCompleted As fensavo_get_selected_machine_scrap_reasonsCompletedEventHandler
    
    Public Event fensavo_add_machine_scrap_reasonCompleted As fensavo_add_machine_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_delete_machine_scrap_reasonCompleted As fensavo_delete_machine_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_delete_all_machine_scrap_reasonsCompleted As fensavo_delete_all_machine_scrap_reasonsCompletedEventHandler
    
    Public Event fensavo_get_available_machines_having_scrap_reasonCompleted As fensavo_get_available_machines_having_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_get_selected_machines_having_scrap_reasonCompleted As fensavo_get_selected_machines_having_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_add_machines_having_scrap_reasonCompleted As fensavo_add_machines_having_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_delete_machines_having_scrap_reasonCompleted As fensavo_delete_machines_having_scrap_reasonCompletedEventHandler
    
    Public Event fensavo_delete_all_machines_having_scrap_reasonCompleted As fensavo_delete_all_machines_having_scrap_reasonCompletedEventHandler
    
    ''' <summary>
    ''' The docs events and fensavo_get_part_list_manually_linked_documentsCompleted use different
    ''' spellings of the same word, so wiring all manually linked document completions takes a
    ''' search for manually_linked.
    ''' </summary>
    Public Event fensavo_get_manually_linked_docsCompleted As fensavo_get_manually_linked_docsCompletedEventHandler
    
    Public Event fensavo_delete_manually_linked_docsCompleted As fensavo_delete_manually_linked_docsCompletedEventHandler
    
    Public Event fensavo_get_tools_3_0_DCompleted As fensavo_get_tools_3_0_DCompletedEventHandler
    
    Public Event fensavo_get_part_list_manually_linked_documentsCompleted As fensavo_get_part_list_manually_linked_documentsCompletedEventHandler
    
    Public Event fensavo_get_part_typeCompleted As fensavo_get_part_typeCompletedEventHandler
    
    Public Event fensavo_get_languageCompleted As fensavo_get_languageCompletedEventHandler
    
    Public Event fensavo_load_languages_for_translationsCompleted As fensavo_load_languages_for_translationsCompletedEventHandler
    
    Public Event fensavo_update_multiple_translationsCompleted As fensavo_update_multiple_translationsCompletedEventHandler
    
    Public Event fensavo_delete_pivot_graph_overviewCompleted As fensavo_delete_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_save_sql_overview_3_0_RCompleted As fensavo_save_sql_overview_3_0_RCompletedEventHandler
    
    Public Event fensavo_save_sql_overview_20_0_27Completed As fensavo_save_sql_overview_20_0_27CompletedEventHandler
    
    Public Event fensavo_copy_own_sql_overview_22_4_0Completed As fensavo_copy_own_sql_overview_22_4_0CompletedEventHandler
    
    Public Event fensavo_save_pivot_graph_overviewCompleted As fensavo_save_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_save_pivot_graph_overview_20_0_27Completed As fensavo_save_pivot_graph_overview_20_0_27CompletedEventHandler
    
    Public Event fensavo_copy_pivot_graph_overview_22_4_0Completed As fensavo_copy_pivot_graph_overview_22_4_0CompletedEventHandler
    
    Public Event fensavo_update_sql_overview_3_0_RCompleted As fensavo_update_sql_overview_3_0_RCompletedEventHandler
    
    Public Event fensavo_update_sql_overview_20_0_27Completed As fensavo_update_sql_overview_20_0_27CompletedEventHandler
    
    Public Event fensavo_update_pivot_graph_overviewCompleted As fensavo_update_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_update_pivot_graph_overview_20_0_27Completed As fensavo_update_pivot_graph_overview_20_0_27CompletedEventHandler
    
    Public Event fensavo_get_sql_overview_record_noCompleted As fensavo_get_sql_overview_record_noCompletedEventHandler
    
    Public Event fensavo_get_pivot_graph_overview_record_noCompleted As fensavo_get_pivot_graph_overview_record_noCompletedEventHandler
    
    Public Event fensavo_get_sql_overview_16_1_0Completed As fensavo_get_sql_overview_16_1_0CompletedEventHandler
    
    Public Event fensavo_get_pivot_graph_overview_16_1_0Completed As fensavo_get_pivot_graph_overview_16_1_0CompletedEventHandler
    
    ''' <summary>
    ''' fensavo_get_pivot_plus_pivot_graph_overviewCompleted differs from the pivot_pivot and plain
    ''' pivot_graph_overview events, and no other event uses pivot_plus.
    ''' </summary>
    Public Event fensavo_get_pivot_plus_pivot_graph_overviewCompleted As fensavo_get_pivot_plus_pivot_graph_overviewCompletedEventHandler
    
    Public Event fensavo_update_user_defined_sql_16_1_91Completed As fensavo_update_user_defined_sql_16_1_91CompletedEventHandler
    
    Public Event fensavo_delete_user_defined_sqlCompleted As fensavo_delete_user_defined_sqlCompletedEventHandler
    
    Public Event fensavo_get_odbc_data_sourceCompleted As fensavo_get_odbc_data_sourceCompletedEventHandler
    
    Public Event fensavo_create_odbc_data_sourceCompleted As fensavo_create_odbc_data_sourceCompletedEventHandler
    
    Public Event fensavo_update_odbc_data_sourceCompleted As fensavo_update_odbc_data_sourceCompletedEventHandler
    
    Public Event fensavo_delete_odbc_data_sourceCompleted As fensavo_delete_odbc_data_sourceCompletedEventHandler
    
    Public Event fensavo_get_users_3_0_NCompleted As fensavo_get_users_3_0_NCompletedEventHandler
    
    Public Event fensavo_get_alarm_user_settingsCompleted As fensavo_get_alarm_user_settingsCompletedEventHandler
    
    Public Event fensavo_update_alarm_user_settingsCompleted As fensavo_update_alarm_user_settingsCompletedEventHandler
    
    Public Event fensavo_get_machine_alarm_codesCompleted As fensavo_get_machine_alarm_codesCompletedEventHandler
    
    ''' <summary>
    ''' This event carries larm, like its field, so a search for alarm returns the alarm settings
    ''' and alarm code events but not this one.
    ''' </summary>
    Public Event fensavo_remove_larm_codeCompleted As fensavo_remove_larm_codeCompletedEventHandler
    
    Public Event fensavo_get_file_storage_files_by_categoryCompleted As fensavo_get_file_storage_files_by_categoryCompletedEventHandler
    
    Public Event fensavo_update_generic_file_to_db_16_1_108Completed As fensavo_update_generic_file_to_db_16_1_108CompletedEventHandler
    
    Public Event fensavo_get_recipesCompleted As fensavo_get_recipesCompletedEventHandler
    
    Public Event fensavo_get_part_list_3_0_KCompleted As fensavo_get_part_list_3_0_KCompletedEventHandler
    
    Public Event fensavo_update_recipes_16_1_36Completed As fensavo_update_recipes_16_1_36CompletedEventHandler
    
    Public Event fensavo_delete_recipesCompleted As fensavo_delete_recipesCompletedEventHandler
    
    Public Event fensavo_delete_performance_deviation_groupCompleted As fensavo_delete_performance_deviation_groupCompletedEventHandler
    
    Public Event fensavo_get_performance_deviation_groupsCompleted As fensavo_get_performance_deviation_groupsCompletedEventHandler
    
    Public Event fensavo_get_performance_deviation_codesCompleted As fensavo_get_performance_deviation_codesCompletedEventHandler
    
    Public Event fensavo_create_update_performance_deviation_codeCompleted As fensavo_create_update_performance_deviation_codeCompletedEventHandler
    
    Public Event fensavo_delete_performance_deviation_codeCompleted As fensavo_delete_performance_deviation_codeCompletedEventHandler
    
    ''' <summary>
    ''' This is the last event declared. Declaration order has no bearing on completion order, which
    ''' depends only on when each asynchronous call finishes.
    ''' </summary>
    Public Event fensavo_get_deviation_settings_machinesCompleted As fensavo_get_deviation_settings_machinesCompletedEventHandler
    
End Class
