' Sends calls to a remote SOAP admin service and returns their results: two checklist-line update
' operations that return a Boolean, and two shift-handover reads that return a DataSet. The first
' update takes six more trailing arguments than the second. Operations are reached through up to
' three paths: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and event-based Async overloads that go through InvokeAsync and report back through a private
' completion handler. On every path the arguments travel as a positional Object array in the
' operation's parameter order, and the reply comes back as an Object array whose element 0 is cast
' to the return type. The event-based paths keep one completion delegate per operation in a field
' that is created on first use, and each handler raises its event only when a subscriber is
' attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        
        
        
        
        
        
        
        
        '''<remarks/>
        Public Function Endfensavo_update_checklist_line_25_4_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke needs the IAsyncResult handed out when this asynchronous update was
            ' started. If the reply has not arrived yet it waits for it. It rethrows on the
            ' calling thread any exception the remote call produced, so failures show up here and
            ' not in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the reply array is the operation's return value, already deserialized
            ' as a Boolean, so the CType only unboxes it. The server's true or false reaches the
            ' caller unchanged.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_checklist_line_25_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean, ByVal use_reasonable_limit_as_deviation As Boolean, ByVal use_input_verification As Boolean, ByVal input_verification_source As String, ByVal material_filter As String, ByVal material_filter_use_regex As Boolean, ByVal measurement_method As Integer)
            ' Forwards its 89 arguments unchanged and in the same order to the overload below,
            ' with Nothing as userState. Completions started through this overload report
            ' UserState as Nothing in the completed event. A caller running several of them at
            ' once therefore cannot match results to calls by state.
            Me.fensavo_update_checklist_line_25_4_0Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden, use_reasonable_limit_as_deviation, use_input_verification, input_verification_source, material_filter, material_filter_use_regex, measurement_method, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_checklist_line_25_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean, ByVal use_reasonable_limit_as_deviation As Boolean, ByVal use_input_verification As Boolean, ByVal input_verification_source As String, ByVal material_filter As String, ByVal material_filter_use_regex As Boolean, ByVal measurement_method As Integer, ByVal userState As Object)
            ' The completion delegate is built the first time an asynchronous update is started
            ' and is then stored in this field. Later calls reuse that one instance instead of
            ' allocating a new delegate per request.
            If (Me.fensavo_update_checklist_line_25_4_0OperationCompleted Is Nothing) Then
                ' AddressOf binds the cache to the private handler below. That handler turns the
                ' protocol's untyped completion data into this operation's typed event.
                Me.fensavo_update_checklist_line_25_4_0OperationCompleted = AddressOf Me.Onfensavo_update_checklist_line_25_4_0OperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. When it ends,
            ' the cached delegate receives an InvokeCompletedEventArgs through the asynchronous
            ' operation created for this call, which posts it to the synchronization context that
            ' was current here, such as a UI thread. The array order must match the operation's
            ' parameter list. measurement_method is the last element, at index 88. Swapping two
            ' values of the same type, such as row_number (index 4) and input_type (index 5),
            ' still serializes, but sends each value under the other's element name.
            Me.InvokeAsync("fensavo_update_checklist_line_25_4_0", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden, use_reasonable_limit_as_deviation, use_input_verification, input_verification_source, material_filter, material_filter_use_regex, measurement_method}, Me.fensavo_update_checklist_line_25_4_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous update. It runs once for each InvokeAsync
        ''' request that finishes, fails or is cancelled, and it receives the completion data typed
        ''' as Object.
        ''' </summary>
        Private Sub Onfensavo_update_checklist_line_25_4_0OperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is subscribed. Checking
            ' it first avoids building event arguments that nobody would read.
            If (Not (Me.fensavo_update_checklist_line_25_4_0CompletedEvent) Is Nothing) Then
                ' The protocol hands an InvokeCompletedEventArgs to this delegate, so the cast
                ' holds. The object carries the reply array, the exception if one occurred, the
                ' cancellation flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion values are copied into the typed event arguments, Error
                ' included. An exception from the remote call is delivered here instead of being
                ' thrown, so subscribers check Error and Cancelled before reading Results. The
                ' sender passed is this proxy instance.
                RaiseEvent fensavo_update_checklist_line_25_4_0Completed(Me, New fensavo_update_checklist_line_25_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_checklist_line_22_3_0", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_checklist_line_22_3_0(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean) As Boolean
            ' Blocking call: Invoke serializes the 83 arguments into the wrapped, literal SOAP
            ' request described by the attribute above, then waits for the response. It throws if
            ' the server returns an error or the transport fails. This array ends at hidden (index
            ' 82), six elements short of the 25_4_0 request, so the deviation, input verification,
            ' material filter and measurement method values are not sent.
            Dim results() As Object = Me.Invoke("fensavo_update_checklist_line_22_3_0", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden})
            ' The reply array's first element holds the single Boolean return value. The method
            ' declares no ByRef parameters, so no other element is read.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_checklist_line_22_3_0(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same 83-argument request without blocking and returns the handle at once.
            ' The callback, when given, runs on completion, and asyncState is stored on the handle
            ' for it. Whether the remote update succeeded is known only after the handle is passed
            ' to Endfensavo_update_checklist_line_22_3_0.
            Return Me.BeginInvoke("fensavo_update_checklist_line_22_3_0", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_checklist_line_22_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the pair started by Beginfensavo_update_checklist_line_22_3_0. EndInvoke
            ' blocks if that request is still running and rethrows its exception on this thread.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply the same way as the blocking method, so both paths give identical
            ' results for identical replies.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_checklist_line_22_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean)
            ' Forwards the 83 arguments with Nothing as userState. The completed event raised for
            ' this request therefore carries no caller state.
            Me.fensavo_update_checklist_line_22_3_0Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_checklist_line_22_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal sqlQuery As Integer, ByVal list As Integer, ByVal force_comment As Boolean, ByVal allow_outside_limit As Boolean, ByVal lock_if_out_of_value As Boolean, ByVal frequency_offset As Integer, ByVal allow_user_input As Boolean, ByVal activity_to_create_yes As Integer, ByVal qty_to_create_yes As Integer, ByVal activity_to_create_no As Integer, ByVal qty_to_create_no As Integer, ByVal update_pallet_flag As Boolean, ByVal update_pallet_flag_field As String, ByVal parts_upper_reasonable_limit As Integer, ByVal parts_upper_limit As Integer, ByVal parts_nominal_limit As Integer, ByVal parts_lower_limit As Integer, ByVal parts_lower_reasonable_limit As Integer, ByVal condition_from_part_info As Integer, ByVal condition_from_part_info_value As String, ByVal strDrawing_number As String, ByVal strMeasure_position As String, ByVal part_unique As Boolean, ByVal skip_create_on_activity_create As Boolean, ByVal upper_control_limit As Double, ByVal lower_control_limit As Double, ByVal hidden As Boolean, ByVal userState As Object)
            ' This delegate cache is separate from the 25_4_0 one. Each operation's completions
            ' therefore reach its own handler and raise its own event.
            If (Me.fensavo_update_checklist_line_22_3_0OperationCompleted Is Nothing) Then
                ' Assigned only while the field is still Nothing, so one delegate serves this
                ' proxy object for all later 22_3_0 asynchronous calls.
                Me.fensavo_update_checklist_line_22_3_0OperationCompleted = AddressOf Me.Onfensavo_update_checklist_line_22_3_0OperationCompleted
            End If
            ' The operation name string selects the SOAP method that is sent. It has to match the
            ' synchronous method's name, so InvokeAsync uses that method's attribute and parameter
            ' list. For example, if upper_control_limit (index 80) and lower_control_limit (index
            ' 81) were written in reverse order here, both Doubles would still serialize and the
            ' server would receive the two limits exchanged.
            Me.InvokeAsync("fensavo_update_checklist_line_22_3_0", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, sqlQuery, list, force_comment, allow_outside_limit, lock_if_out_of_value, frequency_offset, allow_user_input, activity_to_create_yes, qty_to_create_yes, activity_to_create_no, qty_to_create_no, update_pallet_flag, update_pallet_flag_field, parts_upper_reasonable_limit, parts_upper_limit, parts_nominal_limit, parts_lower_limit, parts_lower_reasonable_limit, condition_from_part_info, condition_from_part_info_value, strDrawing_number, strMeasure_position, part_unique, skip_create_on_activity_create, upper_control_limit, lower_control_limit, hidden}, Me.fensavo_update_checklist_line_22_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous 22_3_0 request ends, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_update_checklist_line_22_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber the backing field is Nothing and the handler does no work, so the
            ' reply is dropped.
            If (Not (Me.fensavo_update_checklist_line_22_3_0CompletedEvent) Is Nothing) Then
                ' Converts the Object argument back to the protocol's completion type so its
                ' fields can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw reply array, error, cancellation flag and userState into this
                ' operation's typed event arguments. After a successful call the Boolean sits in
                ' Results at index 0.
                RaiseEvent fensavo_update_checklist_line_22_3_0Completed(Me, New fensavo_update_checklist_line_22_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_shift_handover", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_handover(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer) As System.Data.DataSet
            ' Three-element request: company_id, company_key and report_number, with the report
            ' number at index 2. The call blocks until the server answers or an exception is
            ' thrown.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number})
            ' The response's first element is cast to DataSet. CType passes a Nothing result
            ' through as Nothing instead of throwing, so a caller reading Tables has to allow for
            ' that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_handover(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same three-argument request without blocking. The returned handle later
            ' goes to Endfensavo_get_shift_handover, which yields the DataSet.
            Return Me.BeginInvoke("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_handover(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be given the handle from Beginfensavo_get_shift_handover, because the reply is
            ' unpacked as a DataSet. It waits if the request is still pending and rethrows its
            ' exception here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same DataSet cast as fensavo_get_shift_handover, so the blocking and
            ' Begin/End paths return the same shape for the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handoverAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer)
            ' Forwards to the overload below with Nothing as userState. Completions of this
            ' request report no caller state.
            Me.fensavo_get_shift_handoverAsync(company_id, company_key, report_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handoverAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal userState As Object)
            ' The handover completion delegate is created once, on the first asynchronous handover
            ' request, and kept in this field for later ones.
            If (Me.fensavo_get_shift_handoverOperationCompleted Is Nothing) Then
                ' Binds the cache to the handover completion handler defined below.
                Me.fensavo_get_shift_handoverOperationCompleted = AddressOf Me.Onfensavo_get_shift_handoverOperationCompleted
            End If
            ' Runs the request in the background. Its outcome arrives only through
            ' fensavo_get_shift_handoverCompleted, so a caller using this path subscribes first.
            ' Otherwise the handler below finds no subscriber and the DataSet is discarded.
            Me.InvokeAsync("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number}, Me.fensavo_get_shift_handoverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an asynchronous handover request and republishes it as the typed
        ''' completed event.
        ''' </summary>
        Private Sub Onfensavo_get_shift_handoverOperationCompleted(ByVal arg As Object)
            ' Returns early when nothing is subscribed. The reply is not stored anywhere else, so
            ' it is then lost.
            If (Not (Me.fensavo_get_shift_handoverCompletedEvent) Is Nothing) Then
                ' Casts the untyped completion argument to the protocol's InvokeCompletedEventArgs
                ' before its fields are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers find the DataSet in Results at index 0 when the call succeeded.
                ' After an error or cancellation they read Error and Cancelled instead.
                RaiseEvent fensavo_get_shift_handoverCompleted(Me, New fensavo_get_shift_handoverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_shift_handover_header", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_handover_header(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element request carrying only company_id and company_key. Unlike the handover
            ' call it sends no report number, so the server decides which header data to return.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_handover_header", New Object() {company_id, company_key})
            ' Casts the first reply element to DataSet. A Nothing result comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_handover_header(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the two-argument header request without blocking. The handle and asyncState
            ' come back through the callback, and the result is read with
            ' Endfensavo_get_shift_handover_header.
            Return Me.BeginInvoke("fensavo_get_shift_handover_header", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_handover_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the header request if it is still pending and rethrows any exception it
            ' raised. The handle must come from Beginfensavo_get_shift_handover_header.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking header method: element 0 cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handover_headerAsync(ByVal company_id As String, ByVal company_key As String)
            ' Supplies Nothing as userState and forwards the two identifiers to the overload
            ' below.
            Me.fensavo_get_shift_handover_headerAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handover_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The header completion delegate is created once, on the first asynchronous header
            ' request, and reused afterwards.
            If (Me.fensavo_get_shift_handover_headerOperationCompleted Is Nothing) Then
                ' Points the cached delegate at the header completion handler below.
                Me.fensavo_get_shift_handover_headerOperationCompleted = AddressOf Me.Onfensavo_get_shift_handover_headerOperationCompleted
            End If
            ' Sends the two-element request in the background. The DataSet, error or cancellation
            ' comes back only through fensavo_get_shift_handover_headerCompleted, tagged with the
            ' given userState.
            Me.InvokeAsync("fensavo_get_shift_handover_header", New Object() {company_id, company_key}, Me.fensavo_get_shift_handover_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for asynchronous header requests, called with the protocol's
        ''' completion data as Object.
        ''' </summary>
        Private Sub Onfensavo_get_shift_handover_headerOperationCompleted(ByVal arg As Object)
            ' Does nothing when no subscriber is attached to the header completed event.
            If (Not (Me.fensavo_get_shift_handover_headerCompletedEvent) Is Nothing) Then
                ' Recovers the InvokeCompletedEventArgs that the protocol passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Publishes the header result to subscribers. The DataSet is Results(0) after
                ' success, and Error and Cancelled describe the other outcomes.
                RaiseEvent fensavo_get_shift_handover_headerCompleted(Me, New fensavo_get_shift_handover_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
