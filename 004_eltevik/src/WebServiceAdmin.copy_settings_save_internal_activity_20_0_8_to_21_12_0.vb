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
        
        
        
        
        ''' <summary>
        ''' Target of the SendOrPostCallback that the base class calls once an InvokeAsync call
        ''' naming it as the completion callback has finished. arg is the InvokeCompletedEventArgs
        ''' built by the base class, boxed as Object, and this routine only rewraps it for the typed
        ''' fensavo_get_locked_tool_properties_for_toolCompleted event.
        ''' </summary>
        Private Sub Onfensavo_get_locked_tool_properties_for_toolOperationCompleted(ByVal arg As Object)
            ' fensavo_get_locked_tool_properties_for_toolCompletedEvent is the hidden delegate
            ' field that VB creates for the event. Nothing means no handler is attached. In that
            ' case the result, including any error carried in the arguments, is discarded without
            ' notice.
            If (Not (Me.fensavo_get_locked_tool_properties_for_toolCompletedEvent) Is Nothing) Then
                ' This is a direct CType, not TryCast, because the base class hands this callback
                ' an InvokeCompletedEventArgs. Any other object passed here would raise
                ' InvalidCastException before the event is raised.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged, so a handler should check Error and
                ' Cancelled before reading the result. The Results array is handed over whole
                ' rather than unpacked here.
                RaiseEvent fensavo_get_locked_tool_properties_for_toolCompleted(Me, New fensavo_get_locked_tool_properties_for_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_copy_settings_machine", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_copy_settings_machine(ByVal company_id As String, ByVal company_key As String, ByVal machines_from As String, ByVal machines_to As String, ByVal machine_settings As String) As Boolean
            ' The string passed to Invoke has to match this method's own name, because the base
            ' class takes the SOAP action, namespaces and parameter layout from the attributes on
            ' the proxy method of that name. Renaming only one of the two fails at run time, not
            ' at compile time. The array must list the five values in declared order, since each
            ' element is written as the parameter at the same position. Swapping machines_from and
            ' machines_to still compiles and sends, but each value then goes out under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_copy_settings_machine", New Object() {company_id, company_key, machines_from, machines_to, machine_settings})
            ' Element 0 holds the return value. If it ever came back as Nothing, CType to Boolean
            ' would give False rather than throw, so False alone does not show that the service
            ' answered with an explicit false.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_copy_settings_machine(ByVal company_id As String, ByVal company_key As String, ByVal machines_from As String, ByVal machines_to As String, ByVal machine_settings As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback, if
            ' given, runs on a worker thread when the reply or an error arrives, not on the
            ' caller's synchronization context. asyncState comes back as AsyncState of the
            ' returned IAsyncResult. The Boolean result and any error are reached only by passing
            ' that IAsyncResult to Endfensavo_copy_settings_machine.
            Return Me.BeginInvoke("fensavo_copy_settings_machine", New Object() {company_id, company_key, machines_from, machines_to, machine_settings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_copy_settings_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the call started by Beginfensavo_copy_settings_machine
            ' finishes. It rethrows any fault or transport error from that call, so this is where
            ' failures of the begin/end path show up. The IAsyncResult must be the one that Begin
            ' returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking call, element 0 of the EndInvoke array is the Boolean return
            ' value, and a Nothing there would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_settings_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machines_from As String, ByVal machines_to As String, ByVal machine_settings As String)
            ' Passes Nothing as userState. Every call made through this overload therefore reports
            ' UserState as Nothing in its Completed event, and a handler cannot tell two such
            ' calls apart by their state.
            Me.fensavo_copy_settings_machineAsync(company_id, company_key, machines_from, machines_to, machine_settings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_settings_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machines_from As String, ByVal machines_to As String, ByVal machine_settings As String, ByVal userState As Object)
            ' The callback field is filled on the first Async call and reused by every later one
            ' on this client instance, so the delegate is allocated once rather than per request.
            If (Me.fensavo_copy_settings_machineOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the base class reports completion to
                ' Onfensavo_copy_settings_machineOperationCompleted of the same client that
                ' started the call.
                Me.fensavo_copy_settings_machineOperationCompleted = AddressOf Me.Onfensavo_copy_settings_machineOperationCompleted
            End If
            ' This call returns at once, and the outcome arrives only through
            ' fensavo_copy_settings_machineCompleted. userState comes back unchanged in the event
            ' arguments and is the key that CancelAsync takes, so concurrent calls need distinct
            ' values to be told apart.
            Me.InvokeAsync("fensavo_copy_settings_machine", New Object() {company_id, company_key, machines_from, machines_to, machine_settings}, Me.fensavo_copy_settings_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback that InvokeAsync invokes into the typed
        ''' fensavo_copy_settings_machineCompleted event. It does nothing beyond rewrapping Results,
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Private Sub Onfensavo_copy_settings_machineOperationCompleted(ByVal arg As Object)
            ' The handler check happens at completion, not when the call started. A handler
            ' attached while the request is in flight still receives the outcome, and one removed
            ' in the meantime does not.
            If (Not (Me.fensavo_copy_settings_machineCompletedEvent) Is Nothing) Then
                ' Uses the same direct cast as the other completion routines, since arg arrives
                ' from the base class as an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the synchronization context captured when
                ' fensavo_copy_settings_machineAsync was called. The Boolean result sits in
                ' Results and is passed on unchanged.
                RaiseEvent fensavo_copy_settings_machineCompleted(Me, New fensavo_copy_settings_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_internal_activity_20_0_8", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer) As System.Data.DataSet
            ' The array carries 54 values, one per parameter in declared order, and the base class
            ' writes element N as parameter N, so order is the whole contract. A type mismatch
            ' fails at run time when the request is serialized. Two swapped values of the same
            ' type, such as qty_to_create_ok and qty_to_create_de, are sent silently under each
            ' other's names. Double values such as output_on_ok_create_after are written in
            ' invariant XML form, so 1.5 goes out as 1.5 whatever the client culture.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de})
            ' Element 0 is the reply deserialized into a DataSet, with its schema and rows both
            ' taken from the response. Nothing here checks which tables or columns it holds, so
            ' callers depend on the service for its shape.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_internal_activity_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same 54-value request. BeginInvoke also reads the
            ' parameter layout from the synchronous fensavo_save_internal_activity_20_0_8 method,
            ' so this array must stay identical in content and order to the one in that method.
            ' The DataSet is obtained only by giving the returned IAsyncResult to
            ' Endfensavo_save_internal_activity_20_0_8.
            Return Me.BeginInvoke("fensavo_save_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_internal_activity_20_0_8(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This blocks until the matching Beginfensavo_save_internal_activity_20_0_8 call
            ' completes and rethrows any fault or transport error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the EndInvoke result is cast to DataSet. Unlike the Boolean case, a
            ' Nothing element stays Nothing, so the caller would get Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer)
            ' Forwards all 54 values plus Nothing as userState to the overload below. Such calls
            ' report UserState as Nothing and share no distinguishing key.
            Me.fensavo_save_internal_activity_20_0_8Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal userState As Object)
            ' Creates the completion callback lazily, once per client instance. The field is
            ' separate from the ones for the other operations, so each operation's completions
            ' reach only its own routine.
            If (Me.fensavo_save_internal_activity_20_0_8OperationCompleted Is Nothing) Then
                ' Binding Onfensavo_save_internal_activity_20_0_8OperationCompleted here is what
                ' later turns the base class's untyped completion into the typed Completed event
                ' for this operation alone.
                Me.fensavo_save_internal_activity_20_0_8OperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_20_0_8OperationCompleted
            End If
            ' This returns at once. The DataSet arrives only through
            ' fensavo_save_internal_activity_20_0_8Completed, and userState comes back in its
            ' arguments unchanged.
            Me.InvokeAsync("fensavo_save_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de}, Me.fensavo_save_internal_activity_20_0_8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for fensavo_save_internal_activity_20_0_8Async. It receives the base
        ''' class's InvokeCompletedEventArgs and republishes it as
        ''' fensavo_save_internal_activity_20_0_8Completed.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activity_20_0_8OperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached at the moment the reply is
            ' processed. Otherwise the DataSet and any fault are discarded without trace.
            If (Not (Me.fensavo_save_internal_activity_20_0_8CompletedEvent) Is Nothing) Then
                ' The cast holds for calls started through the Async overloads above, which
                ' register this routine as their callback and so receive the base class's
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel alongside the Results array, so a handler
                ' can learn that the call failed or was cancelled before it looks at any DataSet.
                RaiseEvent fensavo_save_internal_activity_20_0_8Completed(Me, New fensavo_save_internal_activity_20_0_8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_internal_activity_20_0_14", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean) As System.Data.DataSet
            ' Sends the same 54 values as fensavo_save_internal_activity_20_0_8 in the same order,
            ' with block_pallet_flag appended last at index 54, making 55 in all. This is a
            ' separate SOAP operation name, so a call here never reaches the _20_0_8 operation,
            ' even when block_pallet_flag is False. Like every Invoke here, it blocks until the
            ' reply arrives, a SOAP fault is thrown as an exception, or the client's Timeout
            ' expires.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag})
            ' Element 0 is the DataSet reply, and as elsewhere a Nothing there is returned as
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_internal_activity_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the 55-value call. BeginInvoke reads the parameter layout from
            ' fensavo_save_internal_activity_20_0_14, so any change to that method's parameters
            ' must be mirrored here and in the Async overload's array.
            Return Me.BeginInvoke("fensavo_save_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_internal_activity_20_0_14(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This blocks until the matching Beginfensavo_save_internal_activity_20_0_14 call
            ' completes and rethrows any fault or transport error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the finished call's results is the reply DataSet, the same shape that
            ' the blocking fensavo_save_internal_activity_20_0_14 returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean)
            ' Supplies Nothing as userState and otherwise forwards the 55 values unchanged,
            ' block_pallet_flag last, to the overload that starts the call.
            Me.fensavo_save_internal_activity_20_0_14Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal userState As Object)
            ' The _20_0_14 callback field is independent of the _20_0_8 one, so both operations
            ' can be started on one client and each reply is routed to its own Completed event.
            If (Me.fensavo_save_internal_activity_20_0_14OperationCompleted Is Nothing) Then
                ' The delegate is registered once, and later calls on this instance reuse it.
                Me.fensavo_save_internal_activity_20_0_14OperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_20_0_14OperationCompleted
            End If
            ' This returns at once. The DataSet arrives only through
            ' fensavo_save_internal_activity_20_0_14Completed, and userState comes back in its
            ' arguments unchanged.
            Me.InvokeAsync("fensavo_save_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag}, Me.fensavo_save_internal_activity_20_0_14OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the base class's completion for the _20_0_14 call as
        ''' fensavo_save_internal_activity_20_0_14Completed, without inspecting or converting the
        ''' result.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activity_20_0_14OperationCompleted(ByVal arg As Object)
            ' With no handler attached there is no report of success or failure at all, so code
            ' that depends on this event must attach its handler before the reply can arrive.
            If (Not (Me.fensavo_save_internal_activity_20_0_14CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the UserState given to the second Async overload, or Nothing
                ' when the first overload was used, so a handler can match the reply to its
                ' request.
                RaiseEvent fensavo_save_internal_activity_20_0_14Completed(Me, New fensavo_save_internal_activity_20_0_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_internal_activity_21_12_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal output_on_create_create_activity As Integer, ByVal output_on_create_quantity As Integer, ByVal output_on_create_create_after As Double, ByVal output_on_create_enter_time As Boolean, ByVal output_on_create_mail_address As String, ByVal output_on_create_mail_title As String, ByVal output_on_create_mail_message As String, ByVal output_on_create_action_list As Integer, ByVal output_on_ok_message_group As String, ByVal output_on_deviation_message_group As String, ByVal output_on_cancel_message_group As String, ByVal output_on_create_message_group As String, ByVal multiple_order_settings As Integer) As System.Data.DataSet
            ' The array holds 68 values: the 55 of fensavo_save_internal_activity_20_0_14 in the
            ' same order, then the 13 output_on_create_*, *_message_group and
            ' multiple_order_settings values in declared order. The base class pairs element and
            ' parameter by position, so a parameter placed differently in the signature and in
            ' this array would shift every later value onto the wrong element.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_21_12_0", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, output_on_create_create_activity, output_on_create_quantity, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group, multiple_order_settings})
            ' Faults and transport errors surface as exceptions from Invoke on the line above, so
            ' this cast runs only after a reply arrived. Element 0 of that reply is the DataSet
            ' returned to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
