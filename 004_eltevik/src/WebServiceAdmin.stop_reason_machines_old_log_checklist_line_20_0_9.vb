' A SOAP client for an admin web service on the WebServiceAdmin partial class, built on
' SoapHttpClientProtocol, with calls that fetch stop reasons for a machine, find machines having a
' stop reason, delete old logs, and create or update a checklist line. Each call packs its
' arguments, company_id and company_key first, into a positional Object array and passes it, with
' the operation name, to the inherited Invoke, BeginInvoke or InvokeAsync. The reply comes back as
' an Object array whose element 0 is cast to the declared DataSet or Boolean. The Begin methods
' must be paired with their End methods through the returned IAsyncResult. The event-based calls
' create one completion callback per operation on first use, keep it in a field for later calls,
' and raise the Completed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws-host.example/adminws/fensavo_get_available_stopreasons_for_mach" & _
        "ine_20_0_19", RequestNamespace:="http://adminws-host.example/adminws/", ResponseNamespace:="http://adminws-host.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_stopreasons_for_machine_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal machine As String) As System.Data.DataSet
        ' Invoke blocks until the reply arrives and throws if the call fails or the server returns
        ' a SOAP fault, so no DataSet is returned in those cases. The name string must equal this
        ' method's own name, because the protocol reads the SOAP action and parameter layout from
        ' that method. With the wrapped, literal style, each argument becomes an element named
        ' after its parameter, so renaming company_id, company_key or machine changes the request.
        Dim results() As Object = Me.Invoke("fensavo_get_available_stopreasons_for_machine_20_0_19", New Object() {company_id, company_key, machine})
        ' Element 0 holds the deserialized return value. If it is Nothing, CType gives Nothing
        ' rather than throwing, so callers should check for Nothing before reading tables from the
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_stopreasons_for_machine_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns an IAsyncResult at once, without waiting for the server. The callback, if given,
        ' runs when the call finishes, and asyncState comes back on the IAsyncResult as
        ' AsyncState. The array must keep the same order as the synchronous method: company_id,
        ' company_key, machine.
        Return Me.BeginInvoke("fensavo_get_available_stopreasons_for_machine_20_0_19", New Object() {company_id, company_key, machine}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_stopreasons_for_machine_20_0_19(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running, and rethrows any transport or SOAP failure
        ' here instead of in the Begin call. Passing an IAsyncResult from another Begin method
        ' breaks the pairing, because the result layout is taken from the call that produced it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same cast rule as the synchronous call, so a reply whose element 0 is Nothing
        ' yields Nothing, not an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_stopreasons_for_machine_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal machine As String)
        ' Forwards with a userState of Nothing. The caller then cannot tell overlapping calls of
        ' this operation apart in the Completed handler, and cannot name this call in CancelAsync.
        Me.fensavo_get_available_stopreasons_for_machine_20_0_19Async(company_id, company_key, machine, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_stopreasons_for_machine_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal machine As String, ByVal userState As Object)
        ' The callback delegate is created only on the first call and reused afterwards, so
        ' repeated calls add no new delegates. All calls of this operation on one instance share
        ' the same completion routine.
        If (Me.fensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted Is Nothing) Then
            Me.fensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted = AddressOf Me.Onfensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the stored callback receives an
        ' InvokeCompletedEventArgs holding the results, any error, the cancelled flag and the
        ' userState. The userState also lets CancelAsync pick out this call.
        Me.InvokeAsync("fensavo_get_available_stopreasons_for_machine_20_0_19", New Object() {company_id, company_key, machine}, Me.fensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion routine for the event-based call. It turns the untyped completion argument
    ''' into the typed Completed event for this operation.
    ''' </summary>
    Private Sub Onfensavo_get_available_stopreasons_for_machine_20_0_19OperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the call ends, the outcome, including any error, is
        ' dropped without notice. Handlers must therefore be attached before the Async call
        ' starts, not after it returns.
        If (Not (Me.fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always passes an InvokeCompletedEventArgs to its
            ' callback. Any other caller of this routine would get an InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array, Error, Cancelled and UserState unchanged. Any
            ' conversion of Results into a typed value happens in the event-args class, not here.
            RaiseEvent fensavo_get_available_stopreasons_for_machine_20_0_19Completed(Me, New fensavo_get_available_stopreasons_for_machine_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws-host.example/adminws/fensavo_get_selected_machines_having_stop_reaso" & _
        "n", RequestNamespace:="http://adminws-host.example/adminws/", ResponseNamespace:="http://adminws-host.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String) As System.Data.DataSet
        ' The request has the same shape as the stop-reason lookup, but the third argument is
        ' code, so the server receives an element named code in third place. Failures surface as
        ' exceptions from Invoke, as in the other synchronous calls.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_machines_having_stop_reason", New Object() {company_id, company_key, code})
        ' A reply whose element 0 is Nothing gives a Nothing DataSet. Callers should not assume
        ' that at least one table exists.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_selected_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This returns at once. The outcome is only available through
        ' Endfensavo_get_selected_machines_having_stop_reason with this IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_selected_machines_having_stop_reason", New Object() {company_id, company_key, code}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_selected_machines_having_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the call begun in Beginfensavo_get_selected_machines_having_stop_reason has
        ' ended, then rethrows any failure from that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single return element to DataSet, the same as the synchronous call, so both
        ' paths give callers one result type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String)
        ' A shorthand for the userState overload with Nothing. It suits callers that start only
        ' one such call at a time per instance.
        Me.fensavo_get_selected_machines_having_stop_reasonAsync(company_id, company_key, code, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal userState As Object)
        ' The delegate field is checked for Nothing each time, but it is assigned only once per
        ' instance, so later calls skip straight to InvokeAsync.
        If (Me.fensavo_get_selected_machines_having_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_get_selected_machines_having_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_get_selected_machines_having_stop_reasonOperationCompleted
        End If
        ' Starts the call in the background with company_id, company_key and code, in that order.
        ' The order must match the synchronous method, whose signature defines the request layout.
        Me.InvokeAsync("fensavo_get_selected_machines_having_stop_reason", New Object() {company_id, company_key, code}, Me.fensavo_get_selected_machines_having_stop_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the raw completion into the fensavo_get_selected_machines_having_stop_reasonCompleted
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_selected_machines_having_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Raises the event only if at least one handler is attached. Otherwise the reply and any
        ' error are discarded.
        If (Not (Me.fensavo_get_selected_machines_having_stop_reasonCompletedEvent) Is Nothing) Then
            ' arg is expected to be an InvokeCompletedEventArgs, which is what InvokeAsync
            ' supplies to its callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the sender as Me, so one handler can serve several proxy instances and still
            ' tell them apart. The caller's userState comes back unchanged.
            RaiseEvent fensavo_get_selected_machines_having_stop_reasonCompleted(Me, New fensavo_get_selected_machines_having_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws-host.example/adminws/fensavo_delete_old_log_wsadmin", RequestNamespace:="http://adminws-host.example/adminws/", ResponseNamespace:="http://adminws-host.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_old_log_wsadmin(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Sends only company_id and company_key. The remote operation receives no other argument,
        ' such as an age or a cutoff, from this side. A SOAP fault or a network failure raises an
        ' exception instead of returning False.
        Dim results() As Object = Me.Invoke("fensavo_delete_old_log_wsadmin", New Object() {company_id, company_key})
        ' A reply of True gives True. Under VB conversion rules, a Nothing in element 0 would
        ' become False, so False may mean either that the server answered False or that it
        ' returned no value.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_old_log_wsadmin(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This returns at once. Success or failure is only known after
        ' Endfensavo_delete_old_log_wsadmin is called with this IAsyncResult.
        Return Me.BeginInvoke("fensavo_delete_old_log_wsadmin", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_old_log_wsadmin(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the call begun in Beginfensavo_delete_old_log_wsadmin and rethrows any error
        ' that occurred while it ran.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same Boolean cast as the synchronous path, including its Nothing-to-False rule.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_old_log_wsadminAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with userState Nothing. The completion event still fires, but its UserState
        ' will be Nothing.
        Me.fensavo_delete_old_log_wsadminAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_old_log_wsadminAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the shared completion delegate on the first event-based call of this operation
        ' and keeps it in the field for later calls.
        If (Me.fensavo_delete_old_log_wsadminOperationCompleted Is Nothing) Then
            ' Binds the delegate to this instance's completion routine, so the Completed event is
            ' raised on this same proxy.
            Me.fensavo_delete_old_log_wsadminOperationCompleted = AddressOf Me.Onfensavo_delete_old_log_wsadminOperationCompleted
        End If
        ' Starts the call without blocking. Whether the delete worked is known only in the
        ' Completed handler, through the event args built from the InvokeCompletedEventArgs.
        Me.InvokeAsync("fensavo_delete_old_log_wsadmin", New Object() {company_id, company_key}, Me.fensavo_delete_old_log_wsadminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion routine for the delete call. It converts the protocol's completion data into
    ''' the typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_delete_old_log_wsadminOperationCompleted(ByVal arg As Object)
        ' Without an attached handler, the outcome is ignored, including a raised error, so a
        ' failed delete started this way can go unnoticed.
        If (Not (Me.fensavo_delete_old_log_wsadminCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs, so this cast succeeds for calls
            ' started through the Async method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands over the Results array as received. A caller that reads the Boolean result
            ' after an error or a cancel depends on how the event-args class handles those flags.
            RaiseEvent fensavo_delete_old_log_wsadminCompleted(Me, New fensavo_delete_old_log_wsadminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws-host.example/adminws/fensavo_create_checklist_line_20_0_9", RequestNamespace:="http://adminws-host.example/adminws/", ResponseNamespace:="http://adminws-host.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_checklist_line_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer) As Boolean
        ' Sends 55 arguments by position. For example, index 0 is company_id, 12 is checklist_id,
        ' 13 is document_record_no and 54 is frequency. Integers and Booleans are boxed into the
        ' Object array. Adding, removing or reordering a parameter requires the same change in the
        ' signature and in every array built for this operation in the Begin and Async methods, or
        ' the values go out under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_create_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency})
        ' Element 0 is the Boolean the server returned. As with the other Boolean calls, a Nothing
        ' there would become False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_checklist_line_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same 55-element array as the synchronous create call, in the same order, then
        ' adds the callback and asyncState. This array must be kept in step with the synchronous
        ' method's parameter list whenever either changes.
        Return Me.BeginInvoke("fensavo_create_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_checklist_line_20_0_9(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the create call begun in Beginfensavo_create_checklist_line_20_0_9, and throws
        ' here if it failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the return element to Boolean, so the synchronous and Begin/End paths report the
        ' result the same way.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_checklist_line_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer)
        ' Repeats all 55 arguments and appends Nothing as the userState. Any parameter change must
        ' be made here too, or the call to the userState overload stops compiling or binds the
        ' wrong values.
        Me.fensavo_create_checklist_line_20_0_9Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_checklist_line_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal userState As Object)
        ' Sets up the shared completion delegate for create calls the first time this overload
        ' runs on an instance.
        If (Me.fensavo_create_checklist_line_20_0_9OperationCompleted Is Nothing) Then
            ' Points the delegate at Onfensavo_create_checklist_line_20_0_9OperationCompleted,
            ' which raises the typed Completed event.
            Me.fensavo_create_checklist_line_20_0_9OperationCompleted = AddressOf Me.Onfensavo_create_checklist_line_20_0_9OperationCompleted
        End If
        ' Sends the same ordered 55 values as the synchronous call, but returns before the server
        ' replies. The result arrives only through the Completed event, matched to this call by
        ' userState.
        Me.InvokeAsync("fensavo_create_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency}, Me.fensavo_create_checklist_line_20_0_9OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion routine for checklist-line creation. It runs once per finished InvokeAsync
    ''' call of this operation.
    ''' </summary>
    Private Sub Onfensavo_create_checklist_line_20_0_9OperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed, the Boolean result and any error are dropped. A create started
        ' through Async with no handler gives no sign of success or failure.
        If (Not (Me.fensavo_create_checklist_line_20_0_9CompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always supplying an InvokeCompletedEventArgs as the
            ' callback argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation's own event-args type, so handlers for
            ' create and update receive different argument types.
            RaiseEvent fensavo_create_checklist_line_20_0_9Completed(Me, New fensavo_create_checklist_line_20_0_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws-host.example/adminws/fensavo_update_checklist_line_20_0_9", RequestNamespace:="http://adminws-host.example/adminws/", ResponseNamespace:="http://adminws-host.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_checklist_line_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer) As Boolean
        ' Sends 56 arguments. record_no sits at index 13 between checklist_id (12) and
        ' document_record_no (now 14), so every later value sits one place further than in the
        ' create call. For example, frequency is at index 55 here but 54 in create. A create array
        ' cannot be reused here without inserting record_no.
        Dim results() As Object = Me.Invoke("fensavo_update_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency})
        ' Returns the server's Boolean. A Nothing in element 0 becomes False, the same as for
        ' create.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_checklist_line_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same 56-element layout as the synchronous update, record_no included, so the
        ' order must stay in step with the signature above.
        Return Me.BeginInvoke("fensavo_update_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_checklist_line_20_0_9(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the update begun in Beginfensavo_update_checklist_line_20_0_9 ends, and
        ' rethrows a transport error or SOAP fault from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single return element to Boolean, the same as the synchronous update.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_checklist_line_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer)
        ' Forwards all 56 update values, record_no included, with a userState of Nothing, to the
        ' overload that takes userState. The result is then delivered through that overload's
        ' completion handling.
        Me.fensavo_update_checklist_line_20_0_9Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency, Nothing)
    End Sub
    
End Class
