''' <summary>
''' Declares the callback delegate types for the asynchronous calls of a wsdl-generated web service
''' proxy, one type for each operation name listed here, and each takes the sending object plus an
''' event-args type built from the same name. In the event-based asynchronous pattern that wsdl.exe
''' emits, a caller attaches a method of the matching delegate type to that operation's Completed
''' event and then starts the call. When the call ends, the handler receives the outcome through e.
''' The declarations share no state and are linked only by name to their args types, and because
''' they sit outside any Namespace block they belong to the project's root namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_report_settings_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_report_settings_dataCompletedEventArgs)

''' <summary>
''' This is a different type from the unsuffixed report-settings delegate above, even though both
''' have the same shape. A delegate type is never interchangeable with another because their
''' signatures match. A handler therefore has to be bound with AddressOf or a lambda against this
''' exact type. Passing an existing instance of the other delegate fails to compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_report_settings_data_16_1_122CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_report_settings_data_16_1_122CompletedEventArgs)

''' <summary>
''' Each name pairs in the same way: the operation name plus CompletedEventHandler for the delegate,
''' and the same name plus CompletedEventArgs for its second parameter. Renaming either half without
''' the other leaves the delegate pointing at a type that does not exist, which is a compile error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_report_settings_data_16_1_95CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_report_settings_data_16_1_95CompletedEventArgs)

''' <summary>
''' The GeneratedCodeAttribute only records the generating tool and its version string in metadata.
''' It does not change how the delegate runs, and analysis or coverage tools may use it to treat the
''' type as generated output. Hand edits made here are lost if the file is produced again by the
''' same tool.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_scrap_object_transactionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_scrap_object_transactionCompletedEventArgs)

''' <summary>
''' Raising an event of this type calls every attached handler in the order they were added. If one
''' handler throws, the handlers after it are not called, and the exception goes back to the code
''' that raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_sql_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_sql_overviewCompletedEventArgs)

''' <summary>
''' The sender parameter is typed Object, so a handler has to cast it before using any member.
''' TryCast gives Nothing when the object is not of the expected type, while DirectCast throws
''' InvalidCastException instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_itemCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_itemCompletedEventArgs)

''' <summary>
''' Visual Basic ignores case in identifiers. A new delegate whose name differs from one of these
''' only by letter case would collide with it, so suffixes like this one are what keep the names
''' apart. Keep such names exactly as they stand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_item_2_5_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_item_2_5_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_item_2_5_B_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_item_2_5_B_2CompletedEventArgs)

''' <summary>
''' AddressOf uses Visual Basic's relaxed delegate conversion. It can bind a method whose e
''' parameter is a wider type, such as Object, or a Sub that takes no parameters at all. Such a
''' handler cannot read anything specific to this operation's args without a cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_item_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_item_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_item_ownerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_item_ownerCompletedEventArgs)

''' <summary>
''' Because these delegates are Public, other assemblies that reference this one can name them.
''' Changing a parameter type or a name breaks those callers, even where nothing in this project
''' uses the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_item_owner_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_item_owner_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_userCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_user_2_5_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_user_2_5_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_user_2_6_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_user_2_6_HCompletedEventArgs)

''' <summary>
''' If the same handler is added twice, it runs twice per raise. RemoveHandler takes away one
''' matching entry at a time, so a handler added in a loop needs one removal for each addition.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_support_user_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_support_user_2_6_ICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_sys_versionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_sys_versionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_system_surveillance_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_system_surveillance_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_system_surveillance_data_by_dictionaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_system_surveillance_data_by_dictionaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_tool_insertsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_tool_insertsCompletedEventArgs)

''' <summary>
''' The three tool-inserts delegates each expect their own args type. Moving a caller from one of
''' these operations to another means changing both the event the handler is attached to and the
''' type of the handler's e parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_tool_inserts_2_4_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_tool_inserts_2_4_ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_tool_inserts_2_4_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_tool_inserts_2_4_BCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_user_menu_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_user_menu_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_user_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_user_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_user_settings_16_1_98CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_user_settings_16_1_98CompletedEventArgs)

''' <summary>
''' Both parameters are ByVal. A handler that assigns a new object to sender or e changes only its
''' own local copy of the reference, and the code that raised the event never sees that assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_save_user_settings_stringCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_user_settings_stringCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_scrap_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_scrap_by_p_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_scrap_by_p_order_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_scrap_by_p_order_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_scrap_chartCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_scrap_chartCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_scrap_chart_16_1_91CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_scrap_chart_16_1_91CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_scrap_chart_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_scrap_chart_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_cardCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_cardCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_consumption_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_consumption_toolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_part_by_op_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_part_by_op_idCompletedEventArgs)

''' <summary>
''' Invoking a delegate runs its handlers synchronously on the thread that raises the event. The
''' delegate type itself does nothing to move work to a user-interface thread, so any such switch
''' has to happen before the invocation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_part_by_op_id_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_part_by_op_id_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_part_by_part_no_or_descriptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_part_by_part_no_or_descriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_part_by_part_no_or_description_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_part_by_part_no_or_description_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_part_bellerenCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_part_bellerenCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_search_parts_by_part_no_op_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_search_parts_by_part_no_op_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_send_ERP_queue_warning_messageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_ERP_queue_warning_messageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_send_consumption_mail_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_consumption_mail_alarmCompletedEventArgs)

''' <summary>
''' RaiseEvent does nothing when no handler is attached. Calling Invoke directly on a backing
''' delegate that is Nothing throws NullReferenceException, so direct invocation needs a Nothing
''' check first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_send_mail_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_mail_alarmCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_send_message_to_message_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_message_to_message_groupCompletedEventArgs)

''' <summary>
''' RunThisSQL2, RunThisSQL and RunThisSQL_ds are three unrelated delegate types, each tied to its
''' own args type. A handler written for one cannot be attached to the event of another, unless
''' relaxed conversion can widen its e parameter to fit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_Monitor_RunThisSQL2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_Monitor_RunThisSQL2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_Monitor_RunThisSQLCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_Monitor_RunThisSQLCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_Monitor_RunThisSQL_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_Monitor_RunThisSQL_dsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_Monitor_get_DB_ChangesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_Monitor_get_DB_ChangesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_attention_slide_symbolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_attention_slide_symbolsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_attention_slide_type_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_attention_slide_type_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_client_page_name_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_client_page_name_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_company_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_company_dataCompletedEventArgs)

''' <summary>
''' This delegate and the Monitor_get_DB_Changes one differ by the Monitor segment, not by case.
''' Their args types are separate, so a single handler serves both only when its e parameter is
''' typed as Object or as a shared base type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_db_changesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_db_changesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_db_level_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_db_level_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_db_versionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_db_versionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_lang_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_lang_codesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_languageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_languageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_special_functionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_special_functionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_sys_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_sys_statusCompletedEventArgs)


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_sys_text_translation_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_sys_text_translation_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_get_sys_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_sys_weekCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_refresh_all_viewsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_refresh_all_viewsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_send_dataset_testCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_send_dataset_testCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_Monitor_ViewsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_Monitor_ViewsCompletedEventArgs)

''' <summary>
''' A lambda can serve as the handler. Its parameter types are inferred from this delegate, for
''' example Sub(s, e) where e takes the matching args type. To detach a lambda later, keep the
''' delegate instance created at attach time, because writing an identical lambda again creates a
''' different instance that RemoveHandler will not match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_attention_slides_type_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_attention_slides_type_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_attention_symbol_type_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_attention_symbol_type_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_client_page_name_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_client_page_name_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_db_changes_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_db_changes_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_reportlist_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_reportlist_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_special_function_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_special_function_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_status_codes_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_status_codes_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_sys_language_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_sys_language_LandenexCompletedEventArgs)

''' <summary>
''' Apart from sender, everything a handler learns about how the operation ended reaches it through
''' e. Any check for success, failure or cancellation therefore has to be written against this
''' delegate's own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_sys_status_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_sys_status_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_sys_text_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_sys_text_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_sys_text_translation_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_sys_text_translation_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_server_admin_update_sys_week_LandenexCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_update_sys_week_LandenexCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_EAN_Code_Verified_StatusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_EAN_Code_Verified_StatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_MeltBatchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_MeltBatchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_SF212_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_SF212_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_automatic_stop_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_automatic_stop_reasonsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_automatic_stop_reasons_16_1_97CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_automatic_stop_reasons_16_1_97CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_batch_emptyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_batch_emptyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_batch_empty_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_batch_empty_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_block_machine_stateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_block_machine_stateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_cancellation_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_cancellation_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_cancellation_status_16_1_17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_cancellation_status_16_1_17CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_complementary_pyramid_info_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_complementary_pyramid_info_by_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_dashboard_layer_settings_16_1_61CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_dashboard_layer_settings_16_1_61CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_dashboard_layer_settings_20_0_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_dashboard_layer_settings_20_0_2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_employee_first_pieceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_employee_first_pieceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_employee_stopping_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_employee_stopping_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_machine_blocked_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_machine_blocked_statusCompletedEventArgs)

''' <summary>
''' The blocked-status pair consists of two separate types. A handler attached to the unsuffixed
''' operation's event is never called when the suffixed operation completes, and the reverse holds
''' as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_machine_blocked_status_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_machine_blocked_status_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_max_last_updateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_max_last_updateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_monitor_warehouselocationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_monitor_warehouselocationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_multitable_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_multitable_valueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_order_started_byCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_order_started_byCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_plan_cycle_time_for_started_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_plan_cycle_time_for_started_card_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_print_job_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_print_job_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_print_job_status_15_2_159CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_print_job_status_15_2_159CompletedEventArgs)

''' <summary>
''' The three print-job-status delegates cannot be substituted for one another. Code that switches
''' which operation it calls has to attach a handler of the matching delegate type, or its callback
''' is never wired to the event that actually fires.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_print_job_status_21_13_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_print_job_status_21_13_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_production_variantCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_production_variantCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_reset_SF214_OPC_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_reset_SF214_OPC_valueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_running_wo_pallet_flag_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_running_wo_pallet_flag_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_set_setup_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_set_setup_codeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sf265_find_and_start_work_order_from_qpsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sf265_find_and_start_work_order_from_qpsCompletedEventArgs)

''' <summary>
''' This name and its counterpart without _old are both live public types. Deleting either one
''' breaks any code that still names it or names its args type, so removing a declaration has to go
''' together with removing every reference to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sf265_find_and_start_work_order_from_qps_oldCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sf265_find_and_start_work_order_from_qps_oldCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sf265_stop_work_order_from_qpsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sf265_stop_work_order_from_qpsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sf265_stop_work_order_from_qps_oldCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sf265_stop_work_order_from_qps_oldCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_show_tool_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_show_tool_listCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_in_employee_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_in_employee_at_machineCompletedEventArgs)

''' <summary>
''' The sign-in operation has five delegates. A handler built for one of them does not compile
''' against the event of another unless relaxed conversion applies, so upgrading a caller to a
''' different sign-in operation means rewiring the handler as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_in_employee_at_machine_16_1_110CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_in_employee_at_machine_16_1_110CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_in_employee_at_machine_16_1_56CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_in_employee_at_machine_16_1_56CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_in_employee_at_machine_16_1_57CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_in_employee_at_machine_16_1_57CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_in_employee_at_machine_20_0_13CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_in_employee_at_machine_20_0_13CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_out_allCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_out_allCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_out_employee_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_out_employee_at_machineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_out_employee_at_machine_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_out_employee_at_machine_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_sign_out_employee_at_machine_by_nameCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_sign_out_employee_at_machine_by_nameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_detail_planning_bundleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_detail_planning_bundleCompletedEventArgs)

''' <summary>
''' The delegate itself keeps no state between invocations. Each raise passes in a fresh pair of
''' sender and e from the code that raises it, so any value a handler wants to keep from one
''' completion to the next has to be stored by the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_detail_planning_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_detail_planning_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_stop_reasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_stop_reason_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_stop_reason_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_stop_reason_by_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_stop_reason_by_datesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_stop_reason_by_dates_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_stop_reason_by_dates_15_2_37CompletedEventArgs)

''' <summary>
''' Any operation added to this set needs a delegate declared the same way, a matching
''' CompletedEventArgs type, and the same two-parameter shape. Code that attaches or raises these
''' handlers expects sender first and the operation's args second.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub fensavo_split_stop_reason_by_dates_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_split_stop_reason_by_dates_3_0CompletedEventArgs)
