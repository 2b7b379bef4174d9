' Sends requests to start an internal activity on a remote SOAP service and reads back one Integer
' result, in four parameter layouts named by their numeric suffix. Each method packs its arguments
' into an Object array in declaration order and passes it, with the operation name, to the
' inherited SoapHttpClientProtocol machinery. Invoke blocks for the reply, BeginInvoke and
' EndInvoke follow the IAsyncResult pattern, and InvokeAsync reports back through a per-operation
' SendOrPostCallback field that raises a public Completed event. The callback fields are the only
' shared state; each is created on its operation's first event-based call and reused afterwards.
' Later layouts keep the first 40 arguments in the same positions and append new ones at the end.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Delegate handed to InvokeAsync for the 16_1_101 operation. It stays Nothing until the first
    ''' event-based call assigns it, and every later call reuses that instance. Clearing it while a
    ''' call is pending would not stop that call's completion, because InvokeAsync has already
    ''' received the delegate.
    ''' </summary>
    Private fensavo_start_internal_activity_16_1_101OperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Completion delegate for the 16_1_113 operation, created on first use by the userState
    ''' overload of its Async method. It is separate from the 16_1_101 field, so completions of the
    ''' two operations reach their own handlers.
    ''' </summary>
    Private fensavo_start_internal_activity_16_1_113OperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Completion delegate for the 20_0_10 operation, created on first use and then reused. Each
    ''' operation keeps its own field because each handler raises a different event with a different
    ''' event-args type.
    ''' </summary>
    Private fensavo_start_internal_activity_20_0_10OperationCompleted As System.Threading.SendOrPostCallback

    '''<remarks/>
    Public Event fensavo_start_internal_activity_16_1_101Completed As fensavo_start_internal_activity_16_1_101CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_start_internal_activity_16_1_113Completed As fensavo_start_internal_activity_16_1_113CompletedEventHandler

    '''<remarks/>
    Public Event fensavo_start_internal_activity_20_0_10Completed As fensavo_start_internal_activity_20_0_10CompletedEventHandler

    '''<remarks/>
    Public Function Beginfensavo_start_internal_activity_16_1_101(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the 16_1_101 request without blocking and returns an IAsyncResult. That object
        ' must be passed to the matching End method to collect the result or the error. The base
        ' class serializes the array positionally against the parameters of the operation named by
        ' the string, so the 40 values must keep this exact order. For example, create_date must
        ' stay at index 5 and extra_info_1 at index 39, or values land in the wrong SOAP elements.
        ' callback runs when the response arrives, and asyncState comes back as
        ' IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_start_internal_activity_16_1_101", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_start_internal_activity_16_1_101(ByVal asyncResult As System.IAsyncResult) As Integer
        ' EndInvoke waits if the request is still running and then returns the decoded response
        ' values. A SOAP fault or a transport failure that happened during the call is thrown
        ' here, not from the Begin method. Code that only calls Begin and never calls End
        ' therefore never sees those errors.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response carries a single return value, so it sits at index 0. CType converts it to
        ' Integer. If that element were Nothing, CType would yield 0 under Visual Basic conversion
        ' rules instead of throwing.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_16_1_101Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String)
        ' Shorter overload that forwards all 40 arguments unchanged and passes Nothing as
        ' userState. The resulting call has no caller-supplied token, so a Completed handler
        ' cannot tell it apart from other calls started the same way by its state alone.
        Me.fensavo_start_internal_activity_16_1_101Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_16_1_101Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal userState As Object)
        ' Binds the completion delegate once. Without this check, each call would allocate a new
        ' delegate, which would still work but to no purpose.
        If (Me.fensavo_start_internal_activity_16_1_101OperationCompleted Is Nothing) Then
            ' AddressOf captures this instance, so the completion is handled by the same proxy
            ' object that started the request. That handler then raises this object's own event.
            Me.fensavo_start_internal_activity_16_1_101OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_16_1_101OperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, the base class calls the stored
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' that was current when this call was made. In a Windows Forms or WPF caller, the
        ' Completed event therefore arrives on the UI thread. userState is carried through to the
        ' completed arguments and can also be given to CancelAsync to cancel this particular call.
        Me.InvokeAsync("fensavo_start_internal_activity_16_1_101", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1}, Me.fensavo_start_internal_activity_16_1_101OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the base class completion callback and the public Completed event for the 16_1_101
    ''' operation. It turns the untyped argument into the operation-specific event-args type.
    ''' </summary>
    Private Sub Onfensavo_start_internal_activity_16_1_101OperationCompleted(ByVal arg As Object)
        ' The implicit backing field of the Completed event is Nothing while no handler is
        ' attached. In that case, this check skips building event arguments that nobody would
        ' receive, and the completed call's result and any error are dropped.
        If (Not (Me.fensavo_start_internal_activity_16_1_101CompletedEvent) Is Nothing) Then
            ' SendOrPostCallback types its argument as Object. The base class supplies an
            ' InvokeCompletedEventArgs here, so the cast succeeds. Any other object would raise
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the decoded response array with the Integer at index 0. Error is set
            ' when the call failed, and Cancelled reports whether CancelAsync stopped it.
            ' UserState echoes the token given to the Async overload. A handler should inspect
            ' Error and Cancelled before relying on the result, because a failed call has no
            ' meaningful return value.
            RaiseEvent fensavo_start_internal_activity_16_1_101Completed(Me, New fensavo_start_internal_activity_16_1_101CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_16_1_113" & _
        "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_start_internal_activity_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer) As Integer
        ' Blocks the calling thread until the response is read or the request fails. A SOAP fault
        ' surfaces as SoapException and a network failure as WebException. The array has 43
        ' elements. Indexes 0 to 39 match the 16_1_101 layout, and indexes 40, 41 and 42 carry the
        ' ok, deviation and cancelled action-list integers in that order.
        Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_16_1_113", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list})
        ' Returns the single Integer that the service reports, read from index 0. The same CType
        ' rule applies: a Nothing element would turn into 0.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_start_internal_activity_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the 16_1_113 call, with the same 43-element layout as the
        ' synchronous method. The method name string and the argument order must stay in step with
        ' that method, because the base class uses the name to find the SOAP metadata that
        ' describes these positions.
        Return Me.BeginInvoke("fensavo_start_internal_activity_16_1_113", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_start_internal_activity_16_1_113(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits for and decodes the 16_1_113 response. An exception raised during the request is
        ' rethrown here. The IAsyncResult should be the one returned by the 16_1_113 Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts the first response value to Integer, exactly as the synchronous 16_1_113 method
        ' does. Callers therefore get the same result whichever calling style they use.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer)
        ' Forwards all 43 arguments and passes Nothing for userState. It suits callers that start
        ' only one 16_1_113 request at a time, or that do not need to match completions to
        ' requests.
        Me.fensavo_start_internal_activity_16_1_113Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal userState As Object)
        ' Lazily creates the 16_1_113 completion delegate on the first event-based call. Repeated
        ' calls skip the assignment and share the existing delegate.
        If (Me.fensavo_start_internal_activity_16_1_113OperationCompleted Is Nothing) Then
            ' Binds the handler to this proxy instance. Completions of 16_1_113 calls are then
            ' raised as this object's 16_1_113 Completed event and never as another operation's
            ' event.
            Me.fensavo_start_internal_activity_16_1_113OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_16_1_113OperationCompleted
        End If
        ' Queues the 43-element request and returns immediately. The stored delegate runs later
        ' with the outcome, on the synchronization context captured at this call. Exceptions from
        ' the request are reported through the event's Error value rather than thrown here.
        Me.InvokeAsync("fensavo_start_internal_activity_16_1_113", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list}, Me.fensavo_start_internal_activity_16_1_113OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the 16_1_113 operation. It has the same shape as the 16_1_101 handler
    ''' but builds that operation's own event-args type.
    ''' </summary>
    Private Sub Onfensavo_start_internal_activity_16_1_113OperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached to the 16_1_113 Completed event. The outcome
        ' of such a call is then lost.
        If (Not (Me.fensavo_start_internal_activity_16_1_113CompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs as the Object argument. This cast
            ' gives typed access to Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw completion data in the 16_1_113 event-args type and raises the event
            ' with this proxy as sender. Handlers can then read the Integer result, or the
            ' failure, together with the caller's userState.
            RaiseEvent fensavo_start_internal_activity_16_1_113Completed(Me, New fensavo_start_internal_activity_16_1_113CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_20_0_10" & _
        "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_start_internal_activity_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer) As Integer
        ' Synchronous 20_0_10 call with 44 elements. It is the 16_1_113 layout plus
        ' quantity_to_create at index 43, so the first 43 positions are unchanged. For example, a
        ' call with quantity_to_create = 3 sends 3 as the last wrapped parameter, and everything
        ' before it is serialized exactly as in 16_1_113.
        Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_20_0_10", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create})
        ' Reads the single Integer response from index 0. A fault or transport failure has already
        ' been thrown by Invoke, so this line runs only after a successful response.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_start_internal_activity_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the 20_0_10 request asynchronously with the same 44-element array as the
        ' synchronous method. Adding or reordering a parameter here without doing the same in the
        ' synchronous method and the Async overload would make the three calling styles send
        ' different messages.
        Return Me.BeginInvoke("fensavo_start_internal_activity_20_0_10", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_start_internal_activity_20_0_10(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Completes the 20_0_10 call begun by the matching Begin method. It blocks if needed and
        ' rethrows any error raised while the request ran.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Extracts and converts the Integer response value at index 0, just as the synchronous
        ' 20_0_10 method does.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer)
        ' Passes all 44 arguments through unchanged, including quantity_to_create, and supplies
        ' Nothing as userState before delegating to the full overload.
        Me.fensavo_start_internal_activity_20_0_10Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_start_internal_activity_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer, ByVal userState As Object)
        ' Creates the 20_0_10 completion delegate only once. It is kept in its own field so it
        ' does not share a handler with the older layouts.
        If (Me.fensavo_start_internal_activity_20_0_10OperationCompleted Is Nothing) Then
            ' Points the delegate at this instance's 20_0_10 handler. The handler runs on the
            ' captured synchronization context when the response or the failure arrives.
            Me.fensavo_start_internal_activity_20_0_10OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_20_0_10OperationCompleted
        End If
        ' Sends the 44-element request without blocking. Errors are delivered later through the
        ' Completed event's Error value instead of being thrown to the caller here. userState
        ' travels with the request so the handler can match the completion to this call.
        Me.InvokeAsync("fensavo_start_internal_activity_20_0_10", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create}, Me.fensavo_start_internal_activity_20_0_10OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns a finished 20_0_10 call into the public Completed event. It is the last step of the
    ''' event-based path that starts in the Async overloads above.
    ''' </summary>
    Private Sub Onfensavo_start_internal_activity_20_0_10OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached to the 20_0_10 Completed event. A
        ' call started with no subscriber produces no visible outcome.
        If (Not (Me.fensavo_start_internal_activity_20_0_10CompletedEvent) Is Nothing) Then
            ' Casts the Object supplied by SendOrPostCallback to InvokeCompletedEventArgs. The
            ' base class passes that type for every completion it posts through this delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the 20_0_10 event arguments from the response array, the error, the
            ' cancellation flag and the caller's userState, then raises the event with this proxy
            ' as sender.
            RaiseEvent fensavo_start_internal_activity_20_0_10Completed(Me, New fensavo_start_internal_activity_20_0_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_21_0_7", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_start_internal_activity_21_0_7(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As String, ByVal due_date As String, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer) As Integer
        ' Uses the same 44-element order as 20_0_10, but create_date, due_date and cancel_date at
        ' indexes 5, 6 and 9 are typed String rather than Date. The proxy sends those three values
        ' as text exactly as the caller formatted them, so their format is the caller's
        ' responsibility. The other 41 positions keep the types used by the earlier layouts.
        Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_21_0_7", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create})
        ' Returns the Integer found at index 0 of the 21_0_7 response. A fault or transport error
        ' has already been thrown by Invoke before this line runs.
        Return CType(results(0), Integer)
    End Function

End Class
