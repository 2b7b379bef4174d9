' Calls a remote SOAP administration service for checklists, parts, internal activities and their
' events, and returns each reply as a Boolean or a DataSet. Every operation packs its arguments,
' led by company_id and company_key, into an object array in the parameter order of the method
' that the operation string names. The base class then returns a results array whose first slot
' holds the reply. Operations come as a blocking call, a Begin/End pair, or Async overloads. The
' Async path caches one completion delegate per operation and raises a Completed event only if a
' handler is attached when the reply arrives.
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
    
    ''' <summary>
    ''' Starts the checklist line update and returns at once without waiting for the reply. Pass the
    ''' returned IAsyncResult to Endfensavo_update_checklist_line_16_1_123 to get the outcome. The
    ''' callback, if given, may run on a thread other than the caller's, so it must not touch UI
    ''' controls directly.
    ''' </summary>
    Public Function Beginfensavo_update_checklist_line_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation string must exactly match a method of this class that carries a
        ' SoapDocumentMethodAttribute, because the base class reads the SOAP action and namespaces
        ' from that attribute. The array order must match that method's parameter list. Adding or
        ' reordering a parameter therefore means changing this array and the one in the Async
        ' overload below in the same way.
        Return MyBase.BeginInvoke("fensavo_update_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply arrives if it is still pending. EndInvoke rethrows any failure of the
    ''' call, including a SOAP fault from the server, so wrap it in Try where the caller must
    ''' survive a failed update.
    ''' </summary>
    Public Function Endfensavo_update_checklist_line_16_1_123(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' results holds the reply values in order, and slot 0 is the operation's return value.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' With Option Strict Off, CType converts the boxed reply, and a Nothing in slot 0 becomes
        ' False rather than throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_checklist_line_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String)
        ' Passes Nothing as userState, so the Completed handler gets no caller token and cannot
        ' tell concurrent calls of this operation apart.
        Me.fensavo_update_checklist_line_16_1_123Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_checklist_line_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal userState As Object)
        ' The completion delegate is built on the first call and reused by every later call of
        ' this operation on this proxy instance, so concurrent calls share one handler and are
        ' told apart only by userState.
        If (Me.fensavo_update_checklist_line_16_1_123OperationCompleted Is Nothing) Then
            Me.fensavo_update_checklist_line_16_1_123OperationCompleted = AddressOf Me.Onfensavo_update_checklist_line_16_1_123OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate
        ' runs on the starting thread when that thread has a context, such as a UI thread. A
        ' non-null userState that is still in use by an outstanding call on this proxy makes the
        ' base class throw.
        Me.InvokeAsync("fensavo_update_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number}, Me.fensavo_update_checklist_line_16_1_123OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per call when the reply, a failure or a cancellation comes in; arg is the
    ''' InvokeCompletedEventArgs built by InvokeAsync.
    ''' </summary>
    Private Sub Onfensavo_update_checklist_line_16_1_123OperationCompleted(ByVal arg As Object)
        ' VB backs each event with a hidden delegate field named after the event plus Event, so
        ' this test asks whether any handler is attached. With none attached, the reply and any
        ' Error are dropped silently.
        If (Not (Me.fensavo_update_checklist_line_16_1_123CompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands its completion delegate an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. On this path a
            ' failed call arrives as Error instead of being thrown, so handlers must check Error
            ' and Cancelled before reading any result.
            RaiseEvent fensavo_update_checklist_line_16_1_123Completed(Me, New fensavo_update_checklist_line_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_checklist", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Blocks the calling thread for the whole round trip. A SOAP fault or transport failure is
        ' thrown from Invoke rather than returned, and the three values go in this method's
        ' parameter order.
        Dim results() As Object = Me.Invoke("fensavo_delete_checklist", New Object() {company_id, company_key, record_no})
        ' The cast to a reference type lets a Nothing reply through unchanged, so callers should
        ' test the DataSet before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Returns at once. callback, if given, runs when the call finishes, possibly on a worker
    ''' thread, and asyncState comes back as the AsyncState of the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_delete_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three-value array as the blocking call, so both must change together.
        Return MyBase.BeginInvoke("fensavo_delete_checklist", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass only the IAsyncResult returned by Beginfensavo_delete_checklist. Errors from the delete
    ''' are thrown here.
    ''' </summary>
    Public Function Endfensavo_delete_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits here if the delete has not yet finished.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Slot 0 is the DataSet reply, and a Nothing reply passes through the cast unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Same as the overload below with no userState, so the event args report UserState as
        ' Nothing.
        Me.fensavo_delete_checklistAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion delegate, so repeated deletes reuse one delegate
        ' instead of allocating a new one each time.
        If (Me.fensavo_delete_checklistOperationCompleted Is Nothing) Then
            Me.fensavo_delete_checklistOperationCompleted = AddressOf Me.Onfensavo_delete_checklistOperationCompleted
        End If
        ' Starts the delete without blocking; callers learn the outcome only through the
        ' fensavo_delete_checklistCompleted event.
        Me.InvokeAsync("fensavo_delete_checklist", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_checklistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the base class on the captured context once the delete ends, is cancelled or
    ''' fails.
    ''' </summary>
    Private Sub Onfensavo_delete_checklistOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result and any Error of the delete are discarded.
        If (Not (Me.fensavo_delete_checklistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any delete failure, which is never thrown on this path. Cancelled is
            ' set when CancelAsync was called with the same userState.
            RaiseEvent fensavo_delete_checklistCompleted(Me, New fensavo_delete_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activity_events", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_events(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only company_id and company_key are sent and no filter is passed, so the reply depends
        ' on that pair alone.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_events", New Object() {company_id, company_key})
        ' A Nothing in slot 0 comes back as Nothing, not as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' callback may run on a worker thread, unlike the Completed event of the Async overloads,
    ''' which uses the caller's synchronization context.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_events(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_get_internal_activity_events", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End each IAsyncResult once, using the one returned by the matching Begin method.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_events(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for a pending reply and rethrows any error from the call.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Same slot-0 cast as the blocking call, so Nothing passes through.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_internal_activity_eventsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the completion delegate on first use only; later calls reuse it.
        If (Me.fensavo_get_internal_activity_eventsOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_eventsOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_eventsOperationCompleted
        End If
        ' Both company values keep the same order as in the blocking and Begin calls. Keep all
        ' three call styles in step when the signature changes.
        Me.InvokeAsync("fensavo_get_internal_activity_events", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_eventsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reached when the activity events read completes, fails or is cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_eventsOperationCompleted(ByVal arg As Object)
        ' Raises nothing unless a handler is attached, so attach it before starting the call.
        If (Not (Me.fensavo_get_internal_activity_eventsCompletedEvent) Is Nothing) Then
            ' The base class supplies this argument type for every InvokeAsync completion.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed read shows up as Error here and is not thrown.
            RaiseEvent fensavo_get_internal_activity_eventsCompleted(Me, New fensavo_get_internal_activity_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_distinct_part", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_distinct_part(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Same two-value request shape as the activity events read. The string names the blocking
        ' method directly above, whose attribute supplies the SOAP action.
        Dim results() As Object = Me.Invoke("fensavo_get_distinct_part", New Object() {company_id, company_key})
        ' Returns whatever DataSet the reply held, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Returns immediately; the result is fetched with Endfensavo_get_distinct_part.
    ''' </summary>
    Public Function Beginfensavo_get_distinct_part(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_get_distinct_part", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass the IAsyncResult from Beginfensavo_get_distinct_part; errors from the read are rethrown
    ''' here.
    ''' </summary>
    Public Function Endfensavo_get_distinct_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply arrives if it is still outstanding.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_distinct_partAsync(ByVal company_id As String, ByVal company_key As String)
        ' Uses Nothing for userState, so concurrent part reads cannot be told apart in the
        ' handler.
        Me.fensavo_get_distinct_partAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_distinct_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field is shared by all part reads on this proxy and is set only once.
        If (Me.fensavo_get_distinct_partOperationCompleted Is Nothing) Then
            Me.fensavo_get_distinct_partOperationCompleted = AddressOf Me.Onfensavo_get_distinct_partOperationCompleted
        End If
        ' Starts the request without blocking; its result arrives through
        ' fensavo_get_distinct_partCompleted.
        Me.InvokeAsync("fensavo_get_distinct_part", New Object() {company_id, company_key}, Me.fensavo_get_distinct_partOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the part read, run on the context captured when the call started.
    ''' </summary>
    Private Sub Onfensavo_get_distinct_partOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached, which loses any Error too.
        If (Not (Me.fensavo_get_distinct_partCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes this argument type to its completion delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled before using the reply.
            RaiseEvent fensavo_get_distinct_partCompleted(Me, New fensavo_get_distinct_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activities_all", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activities_all(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean) As System.Data.DataSet
        ' show_inactive travels as a Boolean in the third slot. The blocking, Begin and Async
        ' paths all send it there, so any reordering must touch all of them.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activities_all", New Object() {company_id, company_key, show_inactive})
        ' The DataSet reply is returned as is, and Nothing stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same three values as the blocking call, followed by callback and asyncState for the
    ''' Begin/End pattern.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activities_all(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_get_internal_activities_all", New Object() {company_id, company_key, show_inactive}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the read started by Beginfensavo_get_internal_activities_all.
    ''' </summary>
    Public Function Endfensavo_get_internal_activities_all(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits here if the reply has not yet come.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Slot 0 holds the DataSet reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activities_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean)
        ' Forwards show_inactive unchanged with no userState.
        Me.fensavo_get_internal_activities_allAsync(company_id, company_key, show_inactive, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activities_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean, ByVal userState As Object)
        ' Builds the completion delegate once and keeps it in its field for every later call.
        If (Me.fensavo_get_internal_activities_allOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activities_allOperationCompleted = AddressOf Me.Onfensavo_get_internal_activities_allOperationCompleted
        End If
        ' Passes show_inactive in the same third slot as the other two call styles.
        Me.InvokeAsync("fensavo_get_internal_activities_all", New Object() {company_id, company_key, show_inactive}, Me.fensavo_get_internal_activities_allOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the all-activities read.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activities_allOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler listens, so results and errors are lost.
        If (Not (Me.fensavo_get_internal_activities_allCompletedEvent) Is Nothing) Then
            ' Cast of the argument that InvokeAsync supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply, error, cancel flag and userState are forwarded unchanged.
            RaiseEvent fensavo_get_internal_activities_allCompleted(Me, New fensavo_get_internal_activities_allCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_internal_activity_events_16_1_68", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_internal_activity_events_16_1_68(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String) As Boolean
        ' Sends 15 values. record_no in the third slot is the one value the create request below
        ' does not send, and all later values keep the same relative order in both.
        Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_events_16_1_68", New Object() {company_id, company_key, record_no, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine})
        ' The Boolean reply is the only outcome reported; a Nothing in slot 0 would read as False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Same 15 values as the blocking update, then callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_update_internal_activity_events_16_1_68(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_update_internal_activity_events_16_1_68", New Object() {company_id, company_key, record_no, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the update started by the matching Begin method and rethrows its failure.
    ''' </summary>
    Public Function Endfensavo_update_internal_activity_events_16_1_68(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the reply if needed.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' A Nothing reply reads as False, the same as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_events_16_1_68Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String)
        ' Forwards all 15 values with a Nothing userState.
        Me.fensavo_update_internal_activity_events_16_1_68Async(company_id, company_key, record_no, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_events_16_1_68Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String, ByVal userState As Object)
        ' The delegate is made once and reused for every update on this proxy.
        If (Me.fensavo_update_internal_activity_events_16_1_68OperationCompleted Is Nothing) Then
            Me.fensavo_update_internal_activity_events_16_1_68OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_events_16_1_68OperationCompleted
        End If
        ' The array order matches the blocking update, with record_no third.
        Me.InvokeAsync("fensavo_update_internal_activity_events_16_1_68", New Object() {company_id, company_key, record_no, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine}, Me.fensavo_update_internal_activity_events_16_1_68OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the update, run on the captured context.
    ''' </summary>
    Private Sub Onfensavo_update_internal_activity_events_16_1_68OperationCompleted(ByVal arg As Object)
        ' No handler means the Boolean reply and any Error are ignored.
        If (Not (Me.fensavo_update_internal_activity_events_16_1_68CompletedEvent) Is Nothing) Then
            ' InvokeAsync supplies this argument type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed update arrives as Error, never as a thrown exception on this path.
            RaiseEvent fensavo_update_internal_activity_events_16_1_68Completed(Me, New fensavo_update_internal_activity_events_16_1_68CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_internal_activity_events_16_1_68", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_internal_activity_events_16_1_68(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String) As Boolean
        ' Identical to the update request except that record_no is absent, so machine_id sits in
        ' the third slot. Reusing the update array here would shift every value by one position,
        ' for example putting record_no where machine_id is expected.
        Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_events_16_1_68", New Object() {company_id, company_key, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine})
        ' The Boolean reply is returned, and a Nothing slot would read as False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Same 14 values as the blocking create, then callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_create_internal_activity_events_16_1_68(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_create_internal_activity_events_16_1_68", New Object() {company_id, company_key, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the create started by the matching Begin method.
    ''' </summary>
    Public Function Endfensavo_create_internal_activity_events_16_1_68(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits here if the create is still running.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Converts slot 0 to Boolean, so Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_internal_activity_events_16_1_68Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String)
        ' Forwards the 14 values with a Nothing userState.
        Me.fensavo_create_internal_activity_events_16_1_68Async(company_id, company_key, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_internal_activity_events_16_1_68Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal internal_activity_id As Integer, ByVal event_type As String, ByVal active As Boolean, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal inherit_timestamp As Boolean, ByVal min_time_between_creation As Integer, ByVal tool_status As String, ByVal to_machine As String, ByVal userState As Object)
        ' Creates the shared completion delegate on first use only.
        If (Me.fensavo_create_internal_activity_events_16_1_68OperationCompleted Is Nothing) Then
            Me.fensavo_create_internal_activity_events_16_1_68OperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_events_16_1_68OperationCompleted
        End If
        ' Keeps machine_id in the third slot, as in the blocking create.
        Me.InvokeAsync("fensavo_create_internal_activity_events_16_1_68", New Object() {company_id, company_key, machine_id, part_no, tool_id, internal_activity_id, event_type, active, event_internal_activity_id, part_type_id, inherit_timestamp, min_time_between_creation, tool_status, to_machine}, Me.fensavo_create_internal_activity_events_16_1_68OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the create, run on the context captured when it started.
    ''' </summary>
    Private Sub Onfensavo_create_internal_activity_events_16_1_68OperationCompleted(ByVal arg As Object)
        ' Raises nothing if no handler is attached.
        If (Not (Me.fensavo_create_internal_activity_events_16_1_68CompletedEvent) Is Nothing) Then
            ' InvokeAsync passes this argument type to the delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error before trusting the Boolean reply.
            RaiseEvent fensavo_create_internal_activity_events_16_1_68Completed(Me, New fensavo_create_internal_activity_events_16_1_68CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_internal_activity_events", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_internal_activity_events(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' Sends record_no third, in the same position as in the checklist delete request.
        Dim results() As Object = Me.Invoke("fensavo_delete_internal_activity_events", New Object() {company_id, company_key, record_no})
        ' Unlike the checklist delete, this reply is a Boolean, and Nothing reads as False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Returns at once; the outcome comes from Endfensavo_delete_internal_activity_events.
    ''' </summary>
    Public Function Beginfensavo_delete_internal_activity_events(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return MyBase.BeginInvoke("fensavo_delete_internal_activity_events", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass the IAsyncResult returned by Beginfensavo_delete_internal_activity_events.
    ''' </summary>
    Public Function Endfensavo_delete_internal_activity_events(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until done and rethrows any error from the delete.
        Dim results() As Object = MyBase.EndInvoke(asyncResult)
        ' Slot 0 is converted to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with no userState.
        Me.fensavo_delete_internal_activity_eventsAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The delegate field is filled once and shared by every delete of events on this proxy.
        If (Me.fensavo_delete_internal_activity_eventsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_internal_activity_eventsOperationCompleted = AddressOf Me.Onfensavo_delete_internal_activity_eventsOperationCompleted
        End If
        ' Starts the delete; the result arrives through
        ' fensavo_delete_internal_activity_eventsCompleted.
        Me.InvokeAsync("fensavo_delete_internal_activity_events", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_internal_activity_eventsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the event delete, run on the captured context.
    ''' </summary>
    Private Sub Onfensavo_delete_internal_activity_eventsOperationCompleted(ByVal arg As Object)
        ' Drops the result and any Error if no handler is attached.
        If (Not (Me.fensavo_delete_internal_activity_eventsCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the reply, error, cancel flag and userState to the handlers.
            RaiseEvent fensavo_delete_internal_activity_eventsCompleted(Me, New fensavo_delete_internal_activity_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
