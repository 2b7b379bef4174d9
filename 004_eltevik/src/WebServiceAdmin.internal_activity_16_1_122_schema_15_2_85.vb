' Calls remote SOAP operations of an administration web service that delete, update and save
' internal activities, create and update their schedules, and read machine process parameters for
' a company. Each operation is offered in up to three calling styles on top of the
' SoapHttpClientProtocol base: a blocking Invoke call, a Begin/End pair around BeginInvoke and
' EndInvoke, and an event-based Async method. The Async style hands completion to a private
' handler, which raises a public Completed event. Per-operation delegate fields are created on the
' first Async call and reused after that. Each call packs its arguments into an object array in
' declaration order, starting with company_id and company_key, and reads the returned DataSet from
' the first slot of the results array.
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
        ''' Starts the delete operation without blocking and returns at once. The outcome arrives
        ''' later through the delete Completed event, whose arguments carry userState back unchanged
        ''' so a caller can match overlapping calls to their results.
        ''' </summary>
        Public Overloads Sub fensavo_delete_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is kept in a field and built only when that field is still
            ' Nothing, so every later call reuses one instance instead of allocating a new
            ' delegate each time.
            If (Me.fensavo_delete_internal_activityOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to the private handler below, which turns the base
                ' class's untyped completion object into the typed event arguments that
                ' subscribers receive.
                Me.fensavo_delete_internal_activityOperationCompleted = AddressOf Me.Onfensavo_delete_internal_activityOperationCompleted
            End If
            ' The operation name must match the name of this class's synchronous method carrying
            ' the SOAP attribute, because the base class looks up the request metadata by that
            ' name. The values must follow the web method's parameter order, since they are
            ' serialized by position into the wrapped request element.
            Me.InvokeAsync("fensavo_delete_internal_activity", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_internal_activityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the asynchronous call, receiving as arg the completion
        ''' object that the base class built for it.
        ''' </summary>
        Private Sub Onfensavo_delete_internal_activityOperationCompleted(ByVal arg As Object)
            ' VB stores an event's handlers in a hidden field named after the event plus the
            ' suffix Event. Testing that field for Nothing skips building event arguments when
            ' nobody has subscribed.
            If (Not (Me.fensavo_delete_internal_activityCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here, so the cast exposes the
                ' results array, any exception, the cancellation flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed through unchanged. Handlers should look at Error and
                ' Cancelled before they use the result, because a failed or cancelled call carries
                ' no usable DataSet.
                RaiseEvent fensavo_delete_internal_activityCompleted(Me, New fensavo_delete_internal_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style places all parameters as child elements of one wrapper
        ''' element in the request namespace and unwraps the response the same way. The first
        ''' attribute argument is sent as the SOAPAction header and must match what the service
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_internal_activity_16_1_122", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            ' service surfaces as a SoapException and a transport failure as a WebException. The
            ' array must mirror the signature exactly, because reordering one without the other
            ' sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create})
            ' results(0) holds the deserialized return value. CType yields Nothing when the
            ' response carried no DataSet and throws InvalidCastException when the value has any
            ' other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same update in the IAsyncResult pattern. The callback runs when the call
        ''' completes, and asyncState is available from the returned IAsyncResult. Every Begin call
        ''' needs a matching call to the End method to collect the result and release the pending
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array has to stay identical in content and order to the one in the
            ' blocking method, or the two styles would send different requests for the same
            ' inputs.
            Return Me.BeginInvoke("fensavo_update_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by the matching Begin method finishes. Any SOAP fault or
        ''' transport error from that call is rethrown here rather than inside the callback.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_16_1_122(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke accepts only the IAsyncResult that BeginInvoke returned on this same proxy
            ' instance. A result from another call or another proxy throws.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet comes from the first result slot, converted as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer)
            ' Forwards every argument unchanged and passes Nothing as userState, so the Completed
            ' event for this call reports a Nothing UserState.
            Me.fensavo_update_internal_activity_16_1_122Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the update call. It returns immediately and reports the outcome
        ''' through the update Completed event, carrying userState through to that event.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal userState As Object)
            ' The update's completion delegate is built on first use only and then shared by all
            ' later update calls on this proxy.
            If (Me.fensavo_update_internal_activity_16_1_122OperationCompleted Is Nothing) Then
                ' Points the shared delegate at the update handler, which wraps the raw completion
                ' data in the update-specific event arguments.
                Me.fensavo_update_internal_activity_16_1_122OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_16_1_122OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context when the call starts and
            ' posts the completion there. In a UI application that started the call on the UI
            ' thread, the Completed event is therefore raised on that thread.
            Me.InvokeAsync("fensavo_update_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create}, Me.fensavo_update_internal_activity_16_1_122OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update call. It is reached only through the delegate wired up
        ''' in the Async method above.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_16_1_122OperationCompleted(ByVal arg As Object)
            ' Checks the event's hidden backing field, so no event arguments are allocated when
            ' the update Completed event has no subscribers.
            If (Not (Me.fensavo_update_internal_activity_16_1_122CompletedEvent) Is Nothing) Then
                ' Exposes the results array, error, cancellation flag and user state that the base
                ' class collected for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the update Completed event with this proxy as sender. The result is read
                ' later from the typed arguments rather than from the results array.
                RaiseEvent fensavo_update_internal_activity_16_1_122Completed(Me, New fensavo_update_internal_activity_16_1_122CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The save operation has its own SOAPAction and takes the same parameters as the update,
        ''' except that special_function_number is typed Integer here but String in the update. The
        ''' element is therefore serialized as a number for save and as text for update.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_internal_activity_16_1_122", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer) As System.Data.DataSet
            ' Blocks until the save response arrives. The argument order must track the signature
            ' exactly, as with the update call.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create})
            ' A missing DataSet in the response comes back as Nothing; a value of another type
            ' throws on the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the save call. The callback and asyncState behave as in the update Begin
        ''' method, and the returned IAsyncResult must later be passed to the save End method.
        ''' </summary>
        Public Function Beginfensavo_save_internal_activity_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same positional array as the blocking save, so both styles build identical
            ' requests.
            Return Me.BeginInvoke("fensavo_save_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the save started by the Begin method and surfaces its fault or transport error
        ''' at this point.
        ''' </summary>
        Public Function Endfensavo_save_internal_activity_16_1_122(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Only the IAsyncResult returned by the save Begin call on this instance is valid
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Extracts the returned DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. The Completed event raised for this call reports a Nothing
        ''' UserState.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activity_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer)
            ' Delegates to the userState overload with Nothing, so the delegate setup and the send
            ' happen in one place.
            Me.fensavo_save_internal_activity_16_1_122Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save. It returns at once, and the outcome arrives through the save Completed
        ''' event together with the supplied userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activity_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal userState As Object)
            ' The save delegate is created lazily and kept for reuse, independent of the delegates
            ' for the other operations.
            If (Me.fensavo_save_internal_activity_16_1_122OperationCompleted Is Nothing) Then
                ' Binds the shared save delegate to the save completion handler.
                Me.fensavo_save_internal_activity_16_1_122OperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_16_1_122OperationCompleted
            End If
            ' Sends the save request asynchronously. The name string must match the synchronous
            ' save method's name for the base class to find the request metadata.
            Me.InvokeAsync("fensavo_save_internal_activity_16_1_122", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create}, Me.fensavo_save_internal_activity_16_1_122OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the save call, invoked on the synchronization context captured
        ''' when the call was started.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activity_16_1_122OperationCompleted(ByVal arg As Object)
            ' Skips all work when the save Completed event has no subscribers.
            If (Not (Me.fensavo_save_internal_activity_16_1_122CompletedEvent) Is Nothing) Then
                ' Casts to reach the results, error, cancellation flag and user state of the
                ' finished save.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the save Completed event, passing the completion data unchanged.
                RaiseEvent fensavo_save_internal_activity_16_1_122Completed(Me, New fensavo_save_internal_activity_16_1_122CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split over two lines with the concatenation operator. The
        ''' pieces are joined at compile time into one constant, which is why the operation name
        ''' looks broken in the source.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_machine_process_parameters_for_com"& _ 
            "pany", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_process_parameters_for_company(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent. The response is read from the first result
            ' slot as with every other call here.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key})
            ' Converts the first result to a DataSet, or Nothing if the response held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the process-parameter query. The returned IAsyncResult must be handed to
        ''' the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_machine_process_parameters_for_company(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the query without blocking, passing the callback and state straight to the
            ' base class.
            Return Me.BeginInvoke("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the query started by the Begin method and rethrows its error here.
        ''' </summary>
        Public Function Endfensavo_get_machine_process_parameters_for_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Requires the IAsyncResult produced by the matching Begin call on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The query result is the DataSet in the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not need userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_process_parameters_for_companyAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as userState to the full overload, which sets up the delegate and
            ' sends the request.
            Me.fensavo_get_machine_process_parameters_for_companyAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based query. It returns immediately and reports through the query's Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_process_parameters_for_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The query's completion delegate is created once and reused by all later query calls
            ' on this proxy.
            If (Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted Is Nothing) Then
                ' Wires the shared delegate to the query's completion handler below.
                Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted = AddressOf Me.Onfensavo_get_machine_process_parameters_for_companyOperationCompleted
            End If
            ' The name string must match the synchronous query method for the base class to
            ' resolve the request metadata.
            Me.InvokeAsync("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key}, Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous process-parameter query.
        ''' </summary>
        Private Sub Onfensavo_get_machine_process_parameters_for_companyOperationCompleted(ByVal arg As Object)
            ' Avoids building event arguments when the query's Completed event has no handlers.
            If (Not (Me.fensavo_get_machine_process_parameters_for_companyCompletedEvent) Is Nothing) Then
                ' Gives typed access to the results and status of the finished query.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the query's Completed event with this proxy as sender and the collected
                ' data unchanged.
                RaiseEvent fensavo_get_machine_process_parameters_for_companyCompleted(Me, New fensavo_get_machine_process_parameters_for_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a schedule record. Unlike the schema update below it sends no record_no, and
        ''' time_start is sent as a string array that the serializer writes as a sequence of
        ''' elements inside its parameter element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_internal_activity_schema_15_2_85"& _ 
            "", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity_schema_15_2_85(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String) As System.Data.DataSet
            ' Blocks until the create response arrives. The array keeps the signature order, with
            ' time_start last.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_schema_15_2_85", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start})
            ' The created record's data, if any, comes back as the DataSet in the first slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the schema create. Its IAsyncResult must be passed to the matching End
        ''' method.
        ''' </summary>
        Public Function Beginfensavo_create_internal_activity_schema_15_2_85(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same positional arguments as the blocking create, plus the callback and
            ' state for the base class.
            Return Me.BeginInvoke("fensavo_create_internal_activity_schema_15_2_85", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the create started by the Begin method and rethrows any failure from that
        ''' call.
        ''' </summary>
        Public Function Endfensavo_create_internal_activity_schema_15_2_85(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Accepts only the IAsyncResult returned by the matching Begin call on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload for callers that need no userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_schema_15_2_85Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String)
            ' Forwards to the userState overload with Nothing, so the Completed event reports a
            ' Nothing UserState.
            Me.fensavo_create_internal_activity_schema_15_2_85Async(company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based schema create that reports through its own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_schema_15_2_85Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal userState As Object)
            ' Builds the create-schema completion delegate on the first call only and keeps it for
            ' later calls.
            If (Me.fensavo_create_internal_activity_schema_15_2_85OperationCompleted Is Nothing) Then
                ' Binds the delegate to the create-schema completion handler.
                Me.fensavo_create_internal_activity_schema_15_2_85OperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_schema_15_2_85OperationCompleted
            End If
            ' Sends the create asynchronously. The name must equal the synchronous create method's
            ' name.
            Me.InvokeAsync("fensavo_create_internal_activity_schema_15_2_85", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, Me.fensavo_create_internal_activity_schema_15_2_85OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous schema create.
        ''' </summary>
        Private Sub Onfensavo_create_internal_activity_schema_15_2_85OperationCompleted(ByVal arg As Object)
            ' Does nothing when the create-schema Completed event has no subscribers.
            If (Not (Me.fensavo_create_internal_activity_schema_15_2_85CompletedEvent) Is Nothing) Then
                ' Casts to reach the finished call's results and status.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the create-schema Completed event with the collected values passed
                ' through.
                RaiseEvent fensavo_create_internal_activity_schema_15_2_85Completed(Me, New fensavo_create_internal_activity_schema_15_2_85CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates an existing schedule record. It takes the same fields as the create plus
        ''' record_no, sent third, which the service receives to select the record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_internal_activity_schema_in_admin"& _ 
            "_15_2_85", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_schema_in_admin_15_2_85(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String) As System.Data.DataSet
            ' Blocks until the response arrives. record_no sits between company_key and
            ' description in the array, matching the signature.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_schema_in_admin_15_2_85", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start})
            ' Returns the DataSet in the first result slot, or Nothing if there was none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the schema update. The returned IAsyncResult must be handed to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_schema_in_admin_15_2_85(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same positional array as the blocking schema update, so both styles send
            ' identical requests.
            Return Me.BeginInvoke("fensavo_update_internal_activity_schema_in_admin_15_2_85", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the schema update started by the Begin method and rethrows its error here.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_schema_in_admin_15_2_85(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Only the IAsyncResult from the matching Begin call on this proxy is accepted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Extracts the returned DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload of the event-based schema update for callers that need no userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_schema_in_admin_15_2_85Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String)
            ' Forwards every argument with Nothing as userState to the overload that takes
            ' userState, so the Completed event for this call carries no caller state.
            Me.fensavo_update_internal_activity_schema_in_admin_15_2_85Async(company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start, Nothing)
        End Sub
        
    End Class
    
End Namespace
