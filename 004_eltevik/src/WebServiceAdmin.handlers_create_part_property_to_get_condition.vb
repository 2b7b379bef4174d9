' Declares the delegate types for the completion events of asynchronous admin service calls, one
' per create, delete, deselect, download, exec, execute, gauge or get operation. Each delegate's
' signature takes the sender as Object and an args object. Nearly all use an args class named
' after the operation; the two json _out delegates take the base AsyncCompletedEventArgs instead.
' The delegates hold no state and need no call order, so the only link between a call, its
' delegate and its args class is the shared name. Option Strict Off permits late binding and
' implicit narrowing in this file, and Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Each delegate here is the handler type for one asynchronous admin call's completion. It takes
''' the sender and that call's own CompletedEventArgs. Both names come from the operation name:
''' fensavo_delete_tool gives fensavo_delete_toolCompletedEventHandler and
''' fensavo_delete_toolCompletedEventArgs. The attribute marks these declarations as produced by the
''' wsdl tool from the service description. A change to an operation therefore belongs in the
''' service description and a regenerated proxy, not in a hand edit of one delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_part_property_16_1_107CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_part_property_16_1_107CompletedEventArgs)

''' <summary>
''' The matching delete call, fensavo_delete_part_setting_part_property, completes through its own
''' delegate further down, so a handler of this type never hears about that deletion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_part_setting_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_part_setting_part_propertyCompletedEventArgs)

''' <summary>
''' The inverse call, fensavo_delete_process_value_group, has a separate delegate lower in the list.
''' A create handler and a delete handler must be attached independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_process_value_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_process_value_groupCompletedEventArgs)

''' <summary>
''' Two create calls for process value limits exist side by side, this one and the _22_5_0 one
''' below. Each has its own handler and args type. Code that can issue either call must subscribe to
''' both completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_process_value_limits_16_1_77CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_process_value_limits_16_1_77CompletedEventArgs)

''' <summary>
''' Kept distinct from the _16_1_77 delegate above. A handler variable of one type cannot be
''' assigned to the other, because each args parameter is a different class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_process_value_limits_22_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_process_value_limits_22_5_0CompletedEventArgs)

''' <summary>
''' This delegate, the _type delegate right after it and the two matching delete delegates are four
''' distinct types. Creating a saved point and creating its type raise unrelated completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_productions_setting_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_productions_setting_saved_pointCompletedEventArgs)

''' <summary>
''' The trailing _type is part of the operation name, so this delegate differs from the one above
''' only by that suffix. Picking the wrong one when subscribing still compiles only if the handler's
''' args parameter matches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_productions_setting_saved_point_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_productions_setting_saved_point_typeCompletedEventArgs)

''' <summary>
''' The suffix belongs to the operation name and recurs in the args class name. The plain
''' fensavo_delete_property is the delete side, with no suffix, so the two names cannot be derived
''' from each other mechanically.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_property_16_1_64CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_property_16_1_64CompletedEventArgs)

''' <summary>
''' The create name is plural (groups), while fensavo_delete_setting_input_group below is singular.
''' Both spellings must be used exactly as declared when naming the handler or args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_setting_input_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_setting_input_groupsCompletedEventArgs)

''' <summary>
''' Its delete counterpart, fensavo_delete_tool_machine_propertyCompletedEventHandler, is a separate
''' type, so one handler variable cannot be used for both operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_tool_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_machine_propertyCompletedEventArgs)

''' <summary>
''' This name shares its tail with the machine_setting_machine_property deletes further down. Only
''' fensavo_delete_tool_machine_setting_machine_property is its exact inverse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_tool_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_machine_setting_machine_propertyCompletedEventArgs)

''' <summary>
''' The create name carries a suffix but fensavo_delete_tool_property does not. The args class for
''' this call keeps the same _16_1_105 suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_tool_property_16_1_105CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_property_16_1_105CompletedEventArgs)

''' <summary>
''' Paired by name with fensavo_delete_tool_setting_tool_machine_property below. Each raises its own
''' completion, so sequencing a create after a delete means starting the create from the delete's
''' handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_tool_setting_tool_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_setting_tool_machine_propertyCompletedEventArgs)

''' <summary>
''' A handler here needs a second parameter of fensavo_create_tool_structureCompletedEventArgs, or a
''' wider type such as Object. That works because Visual Basic relaxed delegate conversion accepts
''' AddressOf of a method whose parameters widen from the delegate's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_tool_structureCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_tool_structureCompletedEventArgs)

''' <summary>
''' fensavo_create_units and fensavo_create_units_21_10_0 complete through separate delegates and
''' args classes. Results are read from whichever args type matches the call actually made.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_unitsCompletedEventArgs)

''' <summary>
''' Kept separate from fensavo_create_unitsCompletedEventHandler above. Subscribing to one does not
''' report completions of the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_units_21_10_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_units_21_10_0CompletedEventArgs)

''' <summary>
''' One operation name covers both create and update, so a single completion reports either outcome.
''' The delete side is fensavo_delete_performance_deviation_code, with its own delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_update_performance_deviation_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_update_performance_deviation_codeCompletedEventArgs)

''' <summary>
''' This handler takes the plain AsyncCompletedEventArgs instead of an operation-specific args
''' class, so no result object reaches it. A handler can read only Error, Cancelled and UserState. A
''' failed call still raises the completion, so check Error before treating the call as successful.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_debounce_json_outCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Visual Basic identifiers ignore case, so this type can be referenced with any casing of BELVOZA.
''' The read call fensavo_get_BELVOZA_date_codes ends in codes, not notes, and is a separate
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_BELVOZA_date_notesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_BELVOZA_date_notesCompletedEventArgs)

''' <summary>
''' This bulk delete is distinct from the singular fensavo_delete_machine_scrap_reason further down,
''' and neither completion reports the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_all_machine_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_all_machine_scrap_reasonsCompletedEventArgs)

''' <summary>
''' Separate from both the singular fensavo_delete_machine_stop_reason and the user-level
''' fensavo_delete_all_user_stop_reasons, each with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_all_machine_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_all_machine_stop_reasonsCompletedEventArgs)

''' <summary>
''' The delete_all_ call here and fensavo_delete_machines_having_scrap_reason further down are
''' separate operations with separate completions. Waiting on one does not cover the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_all_machines_having_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_all_machines_having_scrap_reasonCompletedEventArgs)

''' <summary>
''' Likewise separate from fensavo_delete_machines_having_stop_reason. Each call raises only its own
''' completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_all_machines_having_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_all_machines_having_stop_reasonCompletedEventArgs)

''' <summary>
''' The singular counterpart is fensavo_delete_user_stop_reason near the end of the deletes.
''' Removing all user stop reasons does not raise that delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_all_user_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_all_user_stop_reasonsCompletedEventArgs)

''' <summary>
''' The read side is fensavo_get_assembly_articles. A refresh started only from inside this handler
''' is guaranteed to run after the delete has completed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_assembly_articlesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_assembly_articlesCompletedEventArgs)

''' <summary>
''' The matching read call adds _machine to the name (fensavo_get_assembly_assigned_parts_machine),
''' so the delete and read delegates do not share a stem one-for-one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_assembly_assigned_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_assembly_assigned_partsCompletedEventArgs)

''' <summary>
''' Here stopreasons is one word, as in fensavo_get_automatic_stopreasons_16_1_97. Unlike that read
''' call, this delete name has no suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_automatic_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_automatic_stopreasonsCompletedEventArgs)

''' <summary>
''' Paired with fensavo_get_certificateCompletedEventHandler for reading. Each delivers its outcome
''' through its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_certificateCompletedEventArgs)

''' <summary>
''' Deleting a checklist and deleting a checklist line finish through separate delegates. Code that
''' issues both must wait on both completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_checklistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_checklistCompletedEventArgs)

''' <summary>
''' The read side is fensavo_get_checklist_lines_checklist_id_3_0_S. It is plural and suffixed, so
''' this singular line-delete name is not a simple variant of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_checklist_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_checklist_lineCompletedEventArgs)

''' <summary>
''' Singular here, while the read call fensavo_get_code_layouts is plural. Both names must be typed
''' exactly as declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_code_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_code_layoutCompletedEventArgs)

''' <summary>
''' The plural delete pairs with the singular read fensavo_get_condition, which is the last delegate
''' declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_conditionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_conditionsCompletedEventArgs)

''' <summary>
''' The read call that lists these settings is fensavo_get_available_default_part_settings,
''' completing through its own delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_default_part_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_default_part_settingCompletedEventArgs)

''' <summary>
''' The matching list call is fensavo_get_available_default_tool_settings_16_1_123, which carries a
''' suffix this delete name does not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_default_tool_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_default_tool_settingCompletedEventArgs)

''' <summary>
''' fensavo_delete_general_company_settings and its _22_6_0 counterpart each raise their own
''' completion with their own args type. A caller switching between them must move its handler
''' subscription too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_general_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_general_company_settingsCompletedEventArgs)

''' <summary>
''' Separate from the delegate above. Handlers for the two calls are not interchangeable without
''' matching args types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_general_company_settings_22_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_general_company_settings_22_6_0CompletedEventArgs)

''' <summary>
''' The internal activity, its events and its schema are deleted by three separate calls. Each of
''' the three delegates here reports only its own call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_internal_activityCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_internal_activityCompletedEventArgs)

''' <summary>
''' A handler attached to fensavo_delete_internal_activity is not raised by this call, even though
''' the names share a prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_internal_activity_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_internal_activity_eventsCompletedEventArgs)

''' <summary>
''' The third of the internal activity deletes. Code that removes activity, events and schema
''' together must await three independent completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_internal_activity_schemaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_internal_activity_schemaCompletedEventArgs)

''' <summary>
''' Header and row deletes for lists complete separately. Chaining a header delete after row deletes
''' means starting it from this handler's sibling, fensavo_delete_list_row.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_list_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_list_headerCompletedEventArgs)

''' <summary>
''' The row-level counterpart to the header delete above, with its own args class
''' fensavo_delete_list_rowCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_list_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_list_rowCompletedEventArgs)

''' <summary>
''' The locked tool setting properties call and the locked tool setting tools call below each raise
''' their own completion with their own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_locked_tool_setting_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_locked_tool_setting_propertiesCompletedEventArgs)

''' <summary>
''' The list call for these is fensavo_get_available_locked_property_tools, whose word order differs
''' (property_tools versus tool_setting_tools).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_locked_tool_setting_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_locked_tool_setting_toolsCompletedEventArgs)

''' <summary>
''' The read side is fensavo_get_available_machine_coupling, kept as a separate delegate and args
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_couplingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_couplingCompletedEventArgs)

''' <summary>
''' Only this delegate reports completion of the machine line delete, and its args class is
''' fensavo_delete_machine_lineCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_lineCompletedEventArgs)

''' <summary>
''' Listed for reading by fensavo_get_available_machine_machine_properties. The doubled machine_
''' appears in both names and must stay in both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_machine_propertyCompletedEventArgs)

''' <summary>
''' Differs from fensavo_delete_machine_setting_machine_property below only by the extra leading
''' machine_. They are distinct operations with distinct args classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_machine_setting_machine_propertyCompletedEventArgs)

''' <summary>
''' The action and its items are deleted by separate calls. This delegate does not report
''' fensavo_delete_machine_opc_action_item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_opc_actionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_opc_actionCompletedEventArgs)

''' <summary>
''' The item-level delete beside the action delete above. Each raises only its own completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_opc_action_itemCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_opc_action_itemCompletedEventArgs)

''' <summary>
''' The singular delete, distinct from the bulk fensavo_delete_all_machine_scrap_reasons. The list
''' call is fensavo_get_available_machine_scrap_reasons.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_scrap_reasonCompletedEventArgs)

''' <summary>
''' See the doubled-machine_ delegate above. A handler typed for that one cannot receive this args
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_setting_machine_propertyCompletedEventArgs)

''' <summary>
''' The list call nearest in meaning is fensavo_get_available_stopreasons_for_machine_20_0_19. It
''' spells stopreasons as one word, while this name uses stop_reason.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machine_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machine_stop_reasonCompletedEventArgs)

''' <summary>
''' Read counterpart: fensavo_get_available_machines_having_scrap_reason, which has its own
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machines_having_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machines_having_scrap_reasonCompletedEventArgs)

''' <summary>
''' Two read calls list machines with a stop reason, the plain one and the _20_0_19 one. This single
''' delete delegate is paired with neither by type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_machines_having_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_machines_having_stop_reasonCompletedEventArgs)

''' <summary>
''' Completion of this delete arrives only through
''' fensavo_delete_manually_linked_docsCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_manually_linked_docsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_manually_linked_docsCompletedEventArgs)

''' <summary>
''' Singular value delete. The handler gets the sender and an args object named for this operation
''' alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_measurement_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_measurement_valueCompletedEventArgs)

''' <summary>
''' fensavo_delete_message_group and the _20_0_19 call below complete through different delegate
''' types. Code listening on one gets no notice when the other finishes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_message_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_message_groupCompletedEventArgs)

''' <summary>
''' Distinct args class from fensavo_delete_message_groupCompletedEventArgs. Read results through
''' this type only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_message_group_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_message_group_20_0_19CompletedEventArgs)

''' <summary>
''' The _all call below completes through a different delegate. A handler here is not raised when
''' fensavo_delete_message_group_users_all finishes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_message_group_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_message_group_usersCompletedEventArgs)

''' <summary>
''' A method serving both this and fensavo_delete_message_group_users must take Object, or omit its
''' parameters, for relaxed delegate conversion to bind it to both delegate types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_message_group_users_allCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_message_group_users_allCompletedEventArgs)

''' <summary>
''' The module settings delete reports through its own args class and shares no type with the report
''' or company settings deletes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_module_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_module_settingsCompletedEventArgs)

''' <summary>
''' The ODBC data source delete completes through this delegate only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_odbc_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_odbc_data_sourceCompletedEventArgs)

''' <summary>
''' The log delete has its own delegate. A handler written for another delete cannot be attached
''' here unless its args parameter widens, for example to Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_old_log_wsadminCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_old_log_wsadminCompletedEventArgs)

''' <summary>
''' The create side is fensavo_create_part_property_16_1_107 at the top of the list, suffixed where
''' this delete is not. The list call is fensavo_get_available_part_properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_part_propertyCompletedEventArgs)

''' <summary>
''' Exact inverse by name of fensavo_create_part_setting_part_property near the top. The two
''' completions are independent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_part_setting_part_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_part_setting_part_propertyCompletedEventArgs)

''' <summary>
''' The create side is the combined fensavo_create_update_performance_deviation_code. Deleting a
''' code is distinct from deleting its group below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_performance_deviation_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_performance_deviation_codeCompletedEventArgs)

''' <summary>
''' The group-level delete, separate from the code-level one above with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_performance_deviation_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_performance_deviation_groupCompletedEventArgs)

''' <summary>
''' Differs from fensavo_delete_pivot_pivot_graph_overview below only by a repeated pivot_. They are
''' two operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_pivot_graph_overviewCompletedEventArgs)

''' <summary>
''' The doubled pivot_ is part of the operation name and of its args class name,
''' fensavo_delete_pivot_pivot_graph_overviewCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_pivot_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_pivot_pivot_graph_overviewCompletedEventArgs)

''' <summary>
''' Inverse of fensavo_create_process_value_group near the top, completing through a separate
''' delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_process_value_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_process_value_groupCompletedEventArgs)

''' <summary>
''' One unsuffixed delete stands opposite the two create variants _16_1_77 and _22_5_0. The delete
''' handler is the same type whichever create was used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_process_value_limitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_process_value_limitsCompletedEventArgs)

''' <summary>
''' Inverse of fensavo_create_productions_setting_saved_point. The _type delete below is a separate
''' call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_productions_setting_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_productions_setting_saved_pointCompletedEventArgs)

''' <summary>
''' Deletes the saved point type rather than a saved point. Only this delegate reports it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_productions_setting_saved_point_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_productions_setting_saved_point_typeCompletedEventArgs)

''' <summary>
''' Unsuffixed, unlike its create counterpart fensavo_create_property_16_1_64, so the names differ
''' by more than the verb.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_propertyCompletedEventArgs)

''' <summary>
''' The recipes delete completes through this delegate and its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_recipesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_recipesCompletedEventArgs)

''' <summary>
''' Report settings have their own delete delegate, separate from module and company settings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_report_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_report_settingsCompletedEventArgs)

''' <summary>
''' Singular here, plural in fensavo_create_setting_input_groups. It is also distinct from
''' fensavo_deselect_production_setting_input_group, which removes a selection rather than the
''' group.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_setting_input_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_setting_input_groupCompletedEventArgs)

''' <summary>
''' The schedule delete raises only this completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_shift_handover_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_shift_handover_scheduleCompletedEventArgs)

''' <summary>
''' The statistic group delete has its own args class,
''' fensavo_delete_statistic_groupCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_statistic_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_statistic_groupCompletedEventArgs)

''' <summary>
''' Plural name. One completion is raised per call, whatever the name suggests about how many
''' schedules it covers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_target_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_target_schedulesCompletedEventArgs)

''' <summary>
''' Deleting a tool is separate from the five tool_ property deletes that follow. None of their
''' completions arrive through this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_toolCompletedEventArgs)

''' <summary>
''' Inverse of fensavo_create_tool_machine_property. The setting_ variants below are different
''' operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_tool_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_tool_machine_propertyCompletedEventArgs)

''' <summary>
''' Inverse of fensavo_create_tool_machine_setting_machine_property. It differs from the
''' machine_machine_setting delete by its leading tool_.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_tool_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_tool_machine_setting_machine_propertyCompletedEventArgs)

''' <summary>
''' Unsuffixed, while its create counterpart is fensavo_create_tool_property_16_1_105.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_tool_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_tool_propertyCompletedEventArgs)

''' <summary>
''' Inverse of fensavo_create_tool_setting_tool_machine_property. It differs from the next delegate
''' only by machine_.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_tool_setting_tool_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_tool_setting_tool_machine_propertyCompletedEventArgs)

''' <summary>
''' Without machine_ in the name, this is a different operation from the delegate above and carries
''' a different args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_tool_setting_tool_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_tool_setting_tool_propertyCompletedEventArgs)

''' <summary>
''' One delete delegate faces two create variants, fensavo_create_units and
''' fensavo_create_units_21_10_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_unitsCompletedEventArgs)

''' <summary>
''' The user-defined SQL delete completes through this delegate only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_user_defined_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_user_defined_sqlCompletedEventArgs)

''' <summary>
''' Singular counterpart of fensavo_delete_all_user_stop_reasons. Each reports only its own call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_delete_user_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_delete_user_stop_reasonCompletedEventArgs)

''' <summary>
''' The only deselect delegate here. Its name uses production in the singular, while the saved point
''' calls use productions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_deselect_production_setting_input_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_deselect_production_setting_input_groupCompletedEventArgs)

''' <summary>
''' Downloading definitions and executing a job (next delegate) complete separately. Running a job
''' after a download means starting it from this handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_download_surveillance_definitionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_download_surveillance_definitionsCompletedEventArgs)

''' <summary>
''' Note the verb is exec, not execute as in the json calls below, so the names do not share a
''' prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_exec_surveillance_jobCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_exec_surveillance_jobCompletedEventArgs)

''' <summary>
''' Results of this call arrive through fensavo_execute_jsonCompletedEventArgs. A handler attached
''' to the _out variant below never sees these completions, and this handler never sees that
''' variant's completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_execute_jsonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_execute_jsonCompletedEventArgs)

''' <summary>
''' As with fensavo_debounce_json_outCompletedEventHandler, the args are the base
''' AsyncCompletedEventArgs, so no return value reaches the handler. fensavo_execute_json, above,
''' has its own args type. Moving either delegate to the other's args type breaks every handler
''' already attached to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_execute_json_outCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The gauge records call reports through fensavo_gauge_recordsCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_gauge_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_gauge_recordsCompletedEventArgs)

''' <summary>
''' VB case-insensitivity also applies here. This read ends in codes, while the delete above ends in
''' notes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_BELVOZA_date_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_BELVOZA_date_codesCompletedEventArgs)

''' <summary>
''' The active tools read has its own delegate, separate from the available tool lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_active_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_active_toolsCompletedEventArgs)

''' <summary>
''' Alarm user settings arrive through this delegate's args class only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_alarm_user_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_alarm_user_settingsCompletedEventArgs)

''' <summary>
''' Read side of fensavo_delete_assembly_articles. Issue it from that delete's handler to read after
''' the delete.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_assembly_articlesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_articlesCompletedEventArgs)

''' <summary>
''' Ends in _machine, unlike fensavo_delete_assembly_assigned_parts, and is easily confused with
''' fensavo_get_assigned_part_per_machine.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_assembly_assigned_parts_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_assigned_parts_machineCompletedEventArgs)

''' <summary>
''' Plural items, while the delete is fensavo_delete_machine_opc_action_item. The names share only
''' opc_ and item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_assembly_opc_itemsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assembly_opc_itemsCompletedEventArgs)

''' <summary>
''' A different operation from fensavo_get_assembly_assigned_parts_machine despite the similar
''' words, and with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_assigned_part_per_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_assigned_part_per_machineCompletedEventArgs)

''' <summary>
''' Mixed-case PDF is part of the declared name. VB code may reference it in any casing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_attention_PDF_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_attention_PDF_recordsCompletedEventArgs)

''' <summary>
''' Suffixed read for automatic stop reasons. The delete, fensavo_delete_automatic_stopreasons, has
''' no suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_automatic_stopreasons_16_1_97CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_automatic_stopreasons_16_1_97CompletedEventArgs)

''' <summary>
''' Lists what fensavo_delete_default_part_setting removes, with settings in the plural here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_default_part_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_default_part_settingsCompletedEventArgs)

''' <summary>
''' The suffix is part of the name. The related delete, fensavo_delete_default_tool_setting, lacks
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_default_tool_settings_16_1_123CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_default_tool_settings_16_1_123CompletedEventArgs)

''' <summary>
''' Pairs with fensavo_delete_locked_tool_setting_tools, though the word order differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_locked_property_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_locked_property_toolsCompletedEventArgs)

''' <summary>
''' Pairs with fensavo_delete_locked_tool_setting_properties, again with different word order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_locked_tool_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_locked_tool_propertiesCompletedEventArgs)

''' <summary>
''' Singular coupling, matching fensavo_delete_machine_coupling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machine_couplingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machine_couplingCompletedEventArgs)

''' <summary>
''' The doubled machine_ matches fensavo_delete_machine_machine_property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machine_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machine_machine_propertiesCompletedEventArgs)

''' <summary>
''' A different read from the machine_machine list above. It has a single machine_ and its own args
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machine_propertiesCompletedEventArgs)

''' <summary>
''' List for fensavo_delete_machine_scrap_reason, with reasons in the plural here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machine_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machine_scrap_reasonsCompletedEventArgs)

''' <summary>
''' Read side of fensavo_delete_machines_having_scrap_reason. Unlike the stop-reason reads below, it
''' has a single variant.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machines_having_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machines_having_scrap_reasonCompletedEventArgs)

''' <summary>
''' This and the _20_0_19 delegate below serve two separate calls that look up machines having a
''' stop reason. Each delivers its result through its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machines_having_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machines_having_stop_reasonCompletedEventArgs)

''' <summary>
''' Kept apart from the delegate above. A handler written against one args type is not attached to
''' this call's completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEventArgs)

''' <summary>
''' The list call for part properties. Its create and delete calls are
''' fensavo_create_part_property_16_1_107 and fensavo_delete_part_property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_part_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_part_propertiesCompletedEventArgs)

''' <summary>
''' The doubled machine_ sits in a different place from the machine_machine_properties read above.
''' The two are separate operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_property_machine_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_property_machine_machinesCompletedEventArgs)

''' <summary>
''' Lists parts for a property, the reverse direction of fensavo_get_available_part_properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_property_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_property_partsCompletedEventArgs)

''' <summary>
''' Lists tool machines for a property, with its own completion separate from
''' fensavo_get_available_property_tools.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_property_tool_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_property_tool_machinesCompletedEventArgs)

''' <summary>
''' Lists tools for a property, distinct from the tool machines list above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_property_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_property_toolsCompletedEventArgs)

''' <summary>
''' Suffixed read, with stopreasons as one word. It completes separately from the
''' machines_having_stop_reason reads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEventArgs)

''' <summary>
''' Read counterpart to the tool_machine_property create and delete calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_tool_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_tool_machine_propertiesCompletedEventArgs)

''' <summary>
''' Read counterpart to fensavo_create_tool_property_16_1_105 and fensavo_delete_tool_property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_available_tool_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_available_tool_propertiesCompletedEventArgs)

''' <summary>
''' The calendars read reports through fensavo_get_calendarsCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_calendarsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calendarsCompletedEventArgs)

''' <summary>
''' Read side of fensavo_delete_certificate, each with its own delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_certificateCompletedEventArgs)

''' <summary>
''' Suffixed checklist read. The delete, fensavo_delete_checklist, has no suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_checklist_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_3_0CompletedEventArgs)

''' <summary>
''' The trailing _S is part of the operation name and recurs in the args class. It must be kept when
''' naming either type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEventArgs)

''' <summary>
''' Plural read matching the singular fensavo_delete_code_layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_code_layoutsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_code_layoutsCompletedEventArgs)

''' <summary>
''' Singular read matching the plural fensavo_delete_conditions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_conditionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_conditionCompletedEventArgs)
