' Client-side SOAP proxy calls that send administration requests to a web service and turn each
' reply into a Boolean or a DataSet. The requests cover a report list, links between machines and
' stop reason codes, and one internal activity update. Most operations come in four forms: a
' blocking call through Invoke, a Begin/End pair over BeginInvoke/EndInvoke, Async overloads
' through InvokeAsync, and a private handler that turns InvokeCompletedEventArgs into that
' operation's Completed event. Each form passes the operation name as a string, and the base class
' uses that name to find the attributed method describing the message, so the string and the
' method name must stay identical. Arguments travel as an Object array matched to that method's
' parameters by position, with company_id and company_key always first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Queues the update without blocking and reports back only through the
    ''' fensavo_update_internal_activity_25_3_0Completed event. The array below is matched to the
    ''' operation's parameters by position only, so its order must follow that signature exactly.
    ''' Many neighbours share a type, such as the three output_on_ok mail strings or the Boolean
    ''' flags near the end. A swapped pair therefore still compiles, and the values go out in the
    ''' wrong fields.
    ''' </summary>
    Public Overloads Sub fensavo_update_internal_activity_25_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal output_on_create_create_activity As Integer, ByVal output_on_create_quantity As Integer, ByVal output_on_create_create_after As Double, ByVal output_on_create_enter_time As Boolean, ByVal output_on_create_mail_address As String, ByVal output_on_create_mail_title As String, ByVal output_on_create_mail_message As String, ByVal output_on_create_action_list As Integer, ByVal output_on_ok_message_group As String, ByVal output_on_deviation_message_group As String, ByVal output_on_cancel_message_group As String, ByVal output_on_create_message_group As String, ByVal multiple_order_settings As Integer, ByVal suppress_warning_inactive_tool As Boolean, ByVal suppress_warning_inactive_part As Boolean, ByVal unique As Boolean, ByVal maintenanceID As Integer, ByVal showExtraDescriptionInsteadOfPDF As Boolean, ByVal bolIncludeQuestionsWithDeviations As Boolean, ByVal bolDeleteIfEmptyChecklist As Boolean, ByVal bolOnly_once_per_order As Boolean, ByVal bolUse_multiple_checklists As Boolean, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in a field, so later calls reuse
        ' the same SendOrPostCallback instead of creating a new one each time.
        If (Me.fensavo_update_internal_activity_25_3_0OperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so completions of calls started on
            ' this proxy surface as this proxy's events.
            Me.fensavo_update_internal_activity_25_3_0OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_25_3_0OperationCompleted
        End If
        ' userState also keys the pending call. If a second call overlaps with the same userState
        ' (Nothing counts too), InvokeAsync throws instead of starting it. Pass distinct objects
        ' to run several calls at once, or to cancel one later with CancelAsync.
        Me.InvokeAsync("fensavo_update_internal_activity_25_3_0", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, output_on_create_create_activity, output_on_create_quantity, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group, multiple_order_settings, suppress_warning_inactive_tool, suppress_warning_inactive_part, unique, maintenanceID, showExtraDescriptionInsteadOfPDF, bolIncludeQuestionsWithDeviations, bolDeleteIfEmptyChecklist, bolOnly_once_per_order, bolUse_multiple_checklists}, Me.fensavo_update_internal_activity_25_3_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, on the synchronization context that was current when the
    ''' call was started, such as the UI thread of a forms application.
    ''' </summary>
    Private Sub Onfensavo_update_internal_activity_25_3_0OperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate so that no event argument object is built when nobody
        ' has subscribed; a reply that arrives with no handler attached is simply dropped.
        If (Not (Me.fensavo_update_internal_activity_25_3_0CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object; the cast
            ' recovers Results, Error, Cancelled and the caller's userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and Results are passed on unchanged and not inspected here, so a
            ' failed or cancelled call still raises the event, and handlers must check Error and
            ' Cancelled before reading a result.
            RaiseEvent fensavo_update_internal_activity_25_3_0Completed(Me, New fensavo_update_internal_activity_25_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal style sends one request element named after the operation in the adminws
    ''' namespace, with company_id and company_key as child elements in that order; the first
    ''' attribute argument becomes the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_report_list", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_report_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or a transport failure
        ' instead of returning. results holds the deserialized return values, and element 0 is
        ' this operation's single result.
        Dim results() As Object = Me.Invoke("fensavo_get_report_list", New Object() {company_id, company_key})
        ' If the reply carries no DataSet, results(0) is Nothing and CType lets Nothing through,
        ' so callers receive Nothing rather than an empty DataSet and must test for it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. callback runs when the reply is in, and asyncState
    ''' comes back on the returned IAsyncResult for the caller to identify the call.
    ''' </summary>
    Public Function Beginfensavo_get_report_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must hold the same values in the same order as the blocking form, because
        ' both are read against the same method description.
        Return Me.BeginInvoke("fensavo_get_report_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes only the IAsyncResult returned by Beginfensavo_get_report_list. It waits if the call
    ''' is still running and rethrows any failure of the call here, not in Begin.
    ''' </summary>
    Public Function Endfensavo_get_report_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply without a DataSet yields Nothing here too, as in the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends Nothing as userState, so only one call started through this overload can be pending at
    ''' a time on this proxy.
    ''' </summary>
    Public Overloads Sub fensavo_get_report_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_report_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_report_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The handler field is filled once and then shared by every later call of this operation
        ' on the same proxy.
        If (Me.fensavo_get_report_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_report_listOperationCompleted = AddressOf Me.Onfensavo_get_report_listOperationCompleted
        End If
        ' Returns at once. The outcome arrives only through fensavo_get_report_listCompleted.
        Me.InvokeAsync("fensavo_get_report_list", New Object() {company_id, company_key}, Me.fensavo_get_report_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion into fensavo_get_report_listCompleted. The event args receive
    ''' Results whole, with the DataSet at index 0 as in the blocking form.
    ''' </summary>
    Private Sub Onfensavo_get_report_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_report_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_report_listCompleted(Me, New fensavo_get_report_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The add operations take machine_id before code. fensavo_delete_machine_stop_reason and
    ''' fensavo_delete_machines_having_stop_reason take code before machine_id. Both are strings, so
    ''' a call site with the order reversed compiles and sends the values swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_add_machine_stop_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String) As Boolean
        ' Only positions reach the service: index 2 becomes machine_id and index 3 becomes code,
        ' whatever variables the caller used.
        Dim results() As Object = Me.Invoke("fensavo_add_machine_stop_reason", New Object() {company_id, company_key, machine_id, code})
        ' With Option Strict Off the cast is checked at run time. A Nothing result converts to
        ' False, so a missing return value cannot be told apart from a real False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_add_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps machine_id before code, as the blocking form does. The call must be closed with
        ' Endfensavo_add_machine_stop_reason to see its result or its failure.
        Return Me.BeginInvoke("fensavo_add_machine_stop_reason", New Object() {company_id, company_key, machine_id, code}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same cast as the blocking form, so here too a missing value reads as False.
    ''' </summary>
    Public Function Endfensavo_add_machine_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_add_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String)
        ' Forwards Nothing as userState. Overlapping calls through this overload therefore
        ' collide, and parallel adds need the overload that takes a state object.
        Me.fensavo_add_machine_stop_reasonAsync(company_id, company_key, machine_id, code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_add_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_add_machine_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_add_machine_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_add_machine_stop_reasonOperationCompleted
        End If
        ' Same array order as the blocking call. The Boolean arrives later in
        ' fensavo_add_machine_stop_reasonCompleted, not from this method.
        Me.InvokeAsync("fensavo_add_machine_stop_reason", New Object() {company_id, company_key, machine_id, code}, Me.fensavo_add_machine_stop_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the context that started the call. Handlers read the Boolean from the event args,
    ''' which hold Results unchanged.
    ''' </summary>
    Private Sub Onfensavo_add_machine_stop_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_add_machine_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_add_machine_stop_reasonCompleted(Me, New fensavo_add_machine_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' code comes before machine_id here, the reverse of fensavo_add_machine_stop_reason. The Begin
    ''' and Async forms below keep this same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_machine_stop_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String) As Boolean
        ' Index 2 carries code and index 3 carries machine_id, mirroring this method's own
        ' parameter order rather than the add operations.
        Dim results() As Object = Me.Invoke("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, code, machine_id})
        ' A missing result again becomes False, which looks the same as a delete the service
        ' reported as failed.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_delete_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order here must stay code, machine_id to agree with the blocking form and its
        ' attribute.
        Return Me.BeginInvoke("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, code, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_machine_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_delete_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String)
        ' Passes the caller's code and machine_id through in the same order, adding only Nothing
        ' as userState.
        Me.fensavo_delete_machine_stop_reasonAsync(company_id, company_key, code, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_delete_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_machine_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machine_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_machine_stop_reasonOperationCompleted
        End If
        ' Reuses the cached completion delegate. The outcome comes back only through
        ' fensavo_delete_machine_stop_reasonCompleted.
        Me.InvokeAsync("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, code, machine_id}, Me.fensavo_delete_machine_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_machine_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is discarded, so a delete started this way gives no
        ' sign of success or failure.
        If (Not (Me.fensavo_delete_machine_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_machine_stop_reasonCompleted(Me, New fensavo_delete_machine_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_all_machine_stop_reasons", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_all_machine_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Sends three values and no code, so every stop reason linked to the given machine_id
        ' falls under one request. The only feedback is the Boolean.
        Dim results() As Object = Me.Invoke("fensavo_delete_all_machine_stop_reasons", New Object() {company_id, company_key, machine_id})
        ' Nothing converts to False here as well, so a missing result reads as a failed delete.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_delete_all_machine_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking form;
        ' Endfensavo_delete_all_machine_stop_reasons returns the Boolean and rethrows any failure.
        Return Me.BeginInvoke("fensavo_delete_all_machine_stop_reasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_all_machine_stop_reasons(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_delete_all_machine_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Convenience overload that forwards Nothing as userState, with the same limit of one
        ' pending call of this kind.
        Me.fensavo_delete_all_machine_stop_reasonsAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_delete_all_machine_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_all_machine_stop_reasonsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_all_machine_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_delete_all_machine_stop_reasonsOperationCompleted
        End If
        ' machine_id is the only filter sent. A wrong value here targets another machine's whole
        ' set of stop reasons.
        Me.InvokeAsync("fensavo_delete_all_machine_stop_reasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_delete_all_machine_stop_reasonsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_all_machine_stop_reasonsOperationCompleted(ByVal arg As Object)
        ' Builds the event args only when fensavo_delete_all_machine_stop_reasonsCompleted has
        ' subscribers.
        If (Not (Me.fensavo_delete_all_machine_stop_reasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_all_machine_stop_reasonsCompleted(Me, New fensavo_delete_all_machine_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_add_machines_having_stop_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String) As Boolean
        ' Follows the add order, machine_id at index 2 and code at index 3, which is the reverse
        ' of the matching delete.
        Dim results() As Object = Me.Invoke("fensavo_add_machines_having_stop_reason", New Object() {company_id, company_key, machine_id, code})
        ' Returns False both for a reported failure and for a reply that lacks the value.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_add_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Array order matches the blocking form; the call must end with
        ' Endfensavo_add_machines_having_stop_reason.
        Return Me.BeginInvoke("fensavo_add_machines_having_stop_reason", New Object() {company_id, company_key, machine_id, code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_add_machines_having_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_add_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String)
        ' Forwards with Nothing as userState, keeping machine_id before code.
        Me.fensavo_add_machines_having_stop_reasonAsync(company_id, company_key, machine_id, code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_add_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_add_machines_having_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_add_machines_having_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_add_machines_having_stop_reasonOperationCompleted
        End If
        ' The result arrives as fensavo_add_machines_having_stop_reasonCompleted on the context
        ' that started the call.
        Me.InvokeAsync("fensavo_add_machines_having_stop_reason", New Object() {company_id, company_key, machine_id, code}, Me.fensavo_add_machines_having_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_add_machines_having_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Subscribers must check Error and Cancelled first, since this handler passes them on
        ' without looking at them.
        If (Not (Me.fensavo_add_machines_having_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_add_machines_having_stop_reasonCompleted(Me, New fensavo_add_machines_having_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' code then machine_id, matching fensavo_delete_machine_stop_reason and reversed from
    ''' fensavo_add_machines_having_stop_reason.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_machines_having_stop_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String) As Boolean
        ' Index 2 is code and index 3 is machine_id, following this method's signature.
        Dim results() As Object = Me.Invoke("fensavo_delete_machines_having_stop_reason", New Object() {company_id, company_key, code, machine_id})
        ' Missing and false results are indistinguishable after this cast.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_delete_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps code before machine_id like the blocking form; a swapped pair compiles because
        ' both are String.
        Return Me.BeginInvoke("fensavo_delete_machines_having_stop_reason", New Object() {company_id, company_key, code, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_machines_having_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_delete_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String)
        ' Adds only Nothing as userState to the caller's four values.
        Me.fensavo_delete_machines_having_stop_reasonAsync(company_id, company_key, code, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_delete_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_machines_having_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machines_having_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_machines_having_stop_reasonOperationCompleted
        End If
        ' Reuses the cached delegate; completion is reported through
        ' fensavo_delete_machines_having_stop_reasonCompleted.
        Me.InvokeAsync("fensavo_delete_machines_having_stop_reason", New Object() {company_id, company_key, code, machine_id}, Me.fensavo_delete_machines_having_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_machines_having_stop_reasonOperationCompleted(ByVal arg As Object)
        ' No event args are built when no handler is attached, and the Boolean is then lost.
        If (Not (Me.fensavo_delete_machines_having_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_machines_having_stop_reasonCompleted(Me, New fensavo_delete_machines_having_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like fensavo_delete_all_machine_stop_reasons, only machine_id is sent, and no code limits
    ''' the deletion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_all_machines_having_stop_reason", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_all_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Three values only, so the request is bounded by company_id, company_key and machine_id
        ' alone.
        Dim results() As Object = Me.Invoke("fensavo_delete_all_machines_having_stop_reason", New Object() {company_id, company_key, machine_id})
        ' A Nothing result converts to False here too.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_delete_all_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking form; the End method returns the Boolean.
        Return Me.BeginInvoke("fensavo_delete_all_machines_having_stop_reason", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_all_machines_having_stop_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_delete_all_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Sends Nothing as userState, so a second overlapping call through this overload throws.
        Me.fensavo_delete_all_machines_having_stop_reasonAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_delete_all_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_all_machines_having_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_all_machines_having_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_all_machines_having_stop_reasonOperationCompleted
        End If
        ' The outcome is delivered only by the
        ' fensavo_delete_all_machines_having_stop_reasonCompleted event.
        Me.InvokeAsync("fensavo_delete_all_machines_having_stop_reason", New Object() {company_id, company_key, machine_id}, Me.fensavo_delete_all_machines_having_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_all_machines_having_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Raises the event with the original Results, Error, Cancelled and userState.
        If (Not (Me.fensavo_delete_all_machines_having_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_all_machines_having_stop_reasonCompleted(Me, New fensavo_delete_all_machines_having_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two string pieces joined by &amp; form one compile-time constant, so the SOAPAction
    ''' header carries the whole operation name; if the pieces stop joining exactly, the action sent
    ''' changes with them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_machines_having_stop_rea" & _ 
        "son", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String) As System.Data.DataSet
        ' The result is a DataSet, so the same Nothing handling applies as for
        ' fensavo_get_report_list.
        Dim results() As Object = Me.Invoke("fensavo_get_available_machines_having_stop_reason", New Object() {company_id, company_key, code})
        ' A reply without a DataSet gives Nothing, not an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_available_machines_having_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends code as the only filter besides company_id and company_key, in the same order as
        ' the blocking form.
        Return Me.BeginInvoke("fensavo_get_available_machines_having_stop_reason", New Object() {company_id, company_key, code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_available_machines_having_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the call started by the matching Begin method and rethrows its failure.
        ' Nothing is returned when no DataSet came back.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_available_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String)
        ' Forwards Nothing as userState, so two lookups for different codes cannot overlap through
        ' this overload.
        Me.fensavo_get_available_machines_having_stop_reasonAsync(company_id, company_key, code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_available_machines_having_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_get_available_machines_having_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machines_having_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_get_available_machines_having_stop_reasonOperationCompleted
        End If
        ' To run lookups for several codes at once, callers need the overload with distinct
        ' userState objects and must tell the replies apart by UserState in the event.
        Me.InvokeAsync("fensavo_get_available_machines_having_stop_reason", New Object() {company_id, company_key, code}, Me.fensavo_get_available_machines_having_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_available_machines_having_stop_reasonOperationCompleted(ByVal arg As Object)
        ' The DataSet sits at index 0 of the Results handed to
        ' fensavo_get_available_machines_having_stop_reasonCompleted.
        If (Not (Me.fensavo_get_available_machines_having_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_available_machines_having_stop_reasonCompleted(Me, New fensavo_get_available_machines_having_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A separate operation from fensavo_get_available_machines_having_stop_reason despite the
    ''' identical signature. The service dispatches on the action URI, so calling one never reaches
    ''' the other. The action is split across two string pieces here as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_machines_having_stop_rea" & _ 
        "son_20_0_19", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_machines_having_stop_reason_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal code As String) As System.Data.DataSet
        ' The name string must carry the _20_0_19 suffix exactly; without it, Invoke would find
        ' the other operation's method description.
        Dim results() As Object = Me.Invoke("fensavo_get_available_machines_having_stop_reason_20_0_19", New Object() {company_id, company_key, code})
        ' As with the unsuffixed operation, a missing DataSet comes back as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_available_machines_having_stop_reason_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same name string and array as the blocking form, so Begin targets this operation and not
        ' the unsuffixed one.
        Return Me.BeginInvoke("fensavo_get_available_machines_having_stop_reason_20_0_19", New Object() {company_id, company_key, code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_available_machines_having_stop_reason_20_0_19(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be given an IAsyncResult from
        ' Beginfensavo_get_available_machines_having_stop_reason_20_0_19, not from the similarly
        ' named operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_available_machines_having_stop_reason_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String)
        ' Forwards Nothing as userState, limiting this overload to one pending call.
        Me.fensavo_get_available_machines_having_stop_reason_20_0_19Async(company_id, company_key, code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_available_machines_having_stop_reason_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted = AddressOf Me.Onfensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted
        End If
        ' Uses its own cached delegate and event, separate from the unsuffixed operation, so
        ' handlers on one never see the other's replies.
        Me.InvokeAsync("fensavo_get_available_machines_having_stop_reason_20_0_19", New Object() {company_id, company_key, code}, Me.fensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_available_machines_having_stop_reason_20_0_19OperationCompleted(ByVal arg As Object)
        ' Raises fensavo_get_available_machines_having_stop_reason_20_0_19Completed only when it
        ' has subscribers, passing Results and Error through unchanged.
        If (Not (Me.fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_available_machines_having_stop_reason_20_0_19Completed(Me, New fensavo_get_available_machines_having_stop_reason_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
