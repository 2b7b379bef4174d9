' Client-side proxy members that send SOAP requests to an admin web service: one creates a machine
' action item, one reads process value limits, and two variants write a full limit record, one of
' them with two extra trailing fields. Each operation is exposed up to four ways: a blocking call,
' a Begin/End pair built on IAsyncResult, and a pair of event-based Async overloads whose
' completion runs through a private handler that raises a Completed event. Every path hands the
' same ordered Object array to the base protocol class, which serializes it into the wrapped
' request body. The event-based path shares one cached completion delegate per operation, stored
' in a field the Async overload fills on first use.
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
    ''' The SOAP action URI and both namespaces here must match what the service expects, because
    ''' the base protocol builds the request envelope from this attribute; Wrapped style nests the
    ''' eight arguments inside one element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_create_machine_opc_action_item", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer) As System.Data.DataSet
        ' Invoke sends the request synchronously and blocks the calling thread until the response
        ' arrives or the call fails; a SOAP fault or transport error surfaces as an exception
        ' here, so no DataSet is returned in that case.
        Dim results() As Object = Me.Invoke("fensavo_create_machine_opc_action_item", New Object() {company_id, company_key, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms})
        ' Index 0 of the results array holds the operation's return value; CType of a Nothing
        ' element yields a Nothing DataSet rather than throwing, so callers must handle an absent
        ' result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns an IAsyncResult; the callback, if
    ''' given, runs when the response is ready, and the caller must then pass that IAsyncResult to
    ''' the matching End method to obtain the DataSet.
    ''' </summary>
    Public Function Beginfensavo_create_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must keep exactly the order used by the synchronous call, because the
        ' serializer maps elements to request fields by position, not by name.
        Return Me.BeginInvoke("fensavo_create_machine_opc_action_item", New Object() {company_id, company_key, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by the matching Begin method; it blocks if the response has not
    ''' arrived yet, and only an IAsyncResult from that Begin call is valid input.
    ''' </summary>
    Public Function Endfensavo_create_machine_opc_action_item(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any failure from the background request, so errors from the Begin
        ' path surface here rather than in the callback itself.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As with the blocking call, element 0 is the return value and is cast to DataSet, giving
        ' Nothing if the service returned no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the event-based call with no user state; the result arrives
    ''' through the Completed event, not as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_create_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer)
        ' Passing Nothing as userState means the caller cannot tell overlapping calls apart by
        ' state in the Completed handler.
        Me.fensavo_create_machine_opc_action_itemAsync(company_id, company_key, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start: the call runs in the background, and completion is reported by raising
    ''' the Completed event with whatever userState was supplied here, so callers can match results
    ''' to requests.
    ''' </summary>
    Public Overloads Sub fensavo_create_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer, ByVal userState As Object)
        ' The completion delegate is created lazily on the first call and stored in a field, so
        ' each later call reuses the same delegate instance.
        If (Me.fensavo_create_machine_opc_action_itemOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below, which converts the base class's
            ' completion argument into this operation's typed event arguments.
            Me.fensavo_create_machine_opc_action_itemOperationCompleted = AddressOf Me.Onfensavo_create_machine_opc_action_itemOperationCompleted
        End If
        ' InvokeAsync queues the request and returns at once; when the response or an error
        ' arrives, the base class invokes the cached delegate with an InvokeCompletedEventArgs
        ' carrying results, error, cancellation flag and userState.
        Me.InvokeAsync("fensavo_create_machine_opc_action_item", New Object() {company_id, company_key, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms}, Me.fensavo_create_machine_opc_action_itemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives completion from InvokeAsync as a plain Object and translates it into the
    ''' operation-specific Completed event.
    ''' </summary>
    Private Sub Onfensavo_create_machine_opc_action_itemOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to the Completed event, nothing is raised and the result,
        ' including any error, is silently discarded.
        If (Not (Me.fensavo_create_machine_opc_action_itemCompletedEvent) Is Nothing) Then
            ' The argument is always an InvokeCompletedEventArgs on this path, since it comes only
            ' from the InvokeAsync call above; the cast throws if anything else is passed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged; subscribers must
            ' check Error and Cancelled before reading the result, since Results carries no valid
            ' value after a failure.
            RaiseEvent fensavo_create_machine_opc_action_itemCompleted(Me, New fensavo_create_machine_opc_action_itemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding as the other operations, with a distinct SOAP action URI; the
    ''' trailing numeric suffix is part of the operation name and must match the service exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_process_value_limits_16_1_1", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_value_limits_16_1_1(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the two company fields are sent, so the request carries no filter; the returned
        ' DataSet reflects whatever the service selects for that company pair.
        Dim results() As Object = Me.Invoke("fensavo_get_process_value_limits_16_1_1", New Object() {company_id, company_key})
        ' The first element of the response array is cast to DataSet; a Nothing element gives a
        ' Nothing DataSet, not an empty one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start for the limits read; the returned IAsyncResult must later be passed to
    ''' the matching End method to collect the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_process_value_limits_16_1_1(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order here matches the blocking call: company_id first, company_key second,
        ' since the serializer relies on position.
        Return Me.BeginInvoke("fensavo_get_process_value_limits_16_1_1", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the read finishes if it is still running, and rethrows any error raised during
    ''' the background request.
    ''' </summary>
    Public Function Endfensavo_get_process_value_limits_16_1_1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke returns the same kind of results array the blocking Invoke returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the return value; casting a Nothing element yields Nothing rather than an
        ' exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the event-based read with no user state; completion is delivered only through the
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_process_value_limits_16_1_1Async(ByVal company_id As String, ByVal company_key As String)
        ' Delegates to the full overload with Nothing as userState, so all setup logic lives in
        ' one place.
        Me.fensavo_get_process_value_limits_16_1_1Async(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based read that tags the call with userState, which is handed back unchanged in the
    ''' Completed event arguments.
    ''' </summary>
    Public Overloads Sub fensavo_get_process_value_limits_16_1_1Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate for this operation is cached separately from the other
        ' operations, so each operation's callbacks route to its own handler.
        If (Me.fensavo_get_process_value_limits_16_1_1OperationCompleted Is Nothing) Then
            ' Binding happens once; later calls skip this step because the field is already set.
            Me.fensavo_get_process_value_limits_16_1_1OperationCompleted = AddressOf Me.Onfensavo_get_process_value_limits_16_1_1OperationCompleted
        End If
        ' Returns immediately; the base class calls the cached delegate when the response or an
        ' error arrives.
        Me.InvokeAsync("fensavo_get_process_value_limits_16_1_1", New Object() {company_id, company_key}, Me.fensavo_get_process_value_limits_16_1_1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion argument from InvokeAsync into the limits-read Completed
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_process_value_limits_16_1_1OperationCompleted(ByVal arg As Object)
        ' No subscribers means no event and no exception, so a failed call goes unnoticed unless a
        ' handler is attached.
        If (Not (Me.fensavo_get_process_value_limits_16_1_1CompletedEvent) Is Nothing) Then
            ' This handler is only wired through the Async overload above, so the argument is an
            ' InvokeCompletedEventArgs produced by the base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive the raw results array together with the error and
            ' cancellation state, and subscribers must check Error before using the data.
            RaiseEvent fensavo_get_process_value_limits_16_1_1Completed(Me, New fensavo_get_process_value_limits_16_1_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binding for the 59-argument limits update; the action URI and namespaces must match the
    ''' service, and the wrapped style packs all arguments into one request element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_process_value_limits_16_1_77", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_process_value_limits_16_1_77(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String) As Boolean
        ' The array must list all 59 values in the same order as the parameter list: 2 company
        ' fields, 7 identifying fields, 8 numeric limits, then four blocks of 7 recurring-outside
        ' settings (upper limit, lower limit, upper alarm, lower alarm), then 10 capability and
        ' description fields and 4 colour strings, for 2+7+8+28+10+4 = 59; swapping two same-typed
        ' entries would silently send values to the wrong fields.
        Dim results() As Object = Me.Invoke("fensavo_update_process_value_limits_16_1_77", New Object() {company_id, company_key, record_no, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color})
        ' Element 0 is cast to Boolean; with Option Strict Off, CType of a Nothing element gives
        ' False, so a missing result cannot be told apart from a False reply.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the 59-argument update; the caller must pass the returned IAsyncResult
    ''' to the matching End method to get the Boolean outcome.
    ''' </summary>
    Public Function Beginfensavo_update_process_value_limits_16_1_77(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Identical ordering to the blocking call, with callback and asyncState appended after the
        ' array as separate arguments, not inside it.
        Return Me.BeginInvoke("fensavo_update_process_value_limits_16_1_77", New Object() {company_id, company_key, record_no, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the asynchronous update, blocking if it is still in progress and rethrowing any
    ''' failure from the request.
    ''' </summary>
    Public Function Endfensavo_update_process_value_limits_16_1_77(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Returns the same results layout as the synchronous Invoke, with the return value first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts element 0 to Boolean; a Nothing element becomes False, as in the blocking call.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Event-based update with no user state; it forwards all 59 values plus Nothing to the
    ''' overload below.
    ''' </summary>
    Public Overloads Sub fensavo_update_process_value_limits_16_1_77Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String)
        ' The forwarded argument list must stay in the same order as this overload's parameters,
        ' because the called overload's parameters are positional and many share the same type.
        Me.fensavo_update_process_value_limits_16_1_77Async(company_id, company_key, record_no, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based update that tags the request with userState, so overlapping updates can be
    ''' matched to their Completed events.
    ''' </summary>
    Public Overloads Sub fensavo_update_process_value_limits_16_1_77Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal userState As Object)
        ' Each operation keeps its own cached completion delegate field, so this check covers only
        ' the update operation.
        If (Me.fensavo_update_process_value_limits_16_1_77OperationCompleted Is Nothing) Then
            ' Binds the update completion handler once; repeated calls reuse the stored delegate.
            Me.fensavo_update_process_value_limits_16_1_77OperationCompleted = AddressOf Me.Onfensavo_update_process_value_limits_16_1_77OperationCompleted
        End If
        ' Sends the same 59-element array as the blocking and Begin paths, then returns without
        ' waiting; the outcome arrives through the cached delegate.
        Me.InvokeAsync("fensavo_update_process_value_limits_16_1_77", New Object() {company_id, company_key, record_no, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color}, Me.fensavo_update_process_value_limits_16_1_77OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion argument into the update-specific Completed event.
    ''' </summary>
    Private Sub Onfensavo_update_process_value_limits_16_1_77OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the update result and any error are dropped without notice.
        If (Not (Me.fensavo_update_process_value_limits_16_1_77CompletedEvent) Is Nothing) Then
            ' The cast assumes the argument came from InvokeAsync, which supplies an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so subscribers must
            ' check Error and Cancelled before reading the Boolean result.
            RaiseEvent fensavo_update_process_value_limits_16_1_77Completed(Me, New fensavo_update_process_value_limits_16_1_77CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binding for the 61-argument update variant, which differs from the 59-argument one in its
    ''' action URI and in two extra trailing string fields; calling the wrong variant sends a
    ''' request shaped for the other operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_process_value_limits_22_5_0", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_process_value_limits_22_5_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal std_upper_reasonable_limit As String, ByVal std_lower_reasonable_limit As String) As Boolean
        ' The array repeats the 59-value order of the other update and appends
        ' std_upper_reasonable_limit and std_lower_reasonable_limit last, giving 61 elements;
        ' those two are sent as strings, unlike the Double reasonable limits earlier in the list.
        Dim results() As Object = Me.Invoke("fensavo_update_process_value_limits_22_5_0", New Object() {company_id, company_key, record_no, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, std_upper_reasonable_limit, std_lower_reasonable_limit})
        ' Element 0 becomes the Boolean result; under Option Strict Off a Nothing element converts
        ' to False instead of throwing.
        Return CType(results(0),Boolean)
    End Function
    
End Class
