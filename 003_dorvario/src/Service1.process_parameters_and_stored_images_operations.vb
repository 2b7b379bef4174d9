' Wraps remote SOAP operations as methods on a client proxy class, so callers can fetch stop
' charts, process parameters, department statistics, recipes and stored-image lists, and create or
' update alarm codes without building any XML themselves. Each operation appears in up to four
' shapes: a blocking method that carries the SOAP attribute, a Begin/End pair for the IAsyncResult
' pattern, and an Async method that reports through a Completed event. Every shape passes an
' operation name and an object array to the base class's Invoke, BeginInvoke or InvokeAsync. That
' name and the array order must match the attributed method's signature. The Async paths keep one
' completion delegate per operation in an instance field, created on first use and reused by later
' calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the stop-chart request and returns at once. The eight strings go on the wire in
        ''' array order, so company_id is element 0 and stop_reason_id is element 7. The name string
        ''' must equal the attributed synchronous method's name, because the base class looks up the
        ''' SOAP metadata by that name. The callback runs when the response arrives, and asyncState
        ''' comes back only on the IAsyncResult's AsyncState; it is never sent to the service.
        ''' </summary>
        Public Function Beginfensavo_get_client_stop_chart(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal object_id As String, ByVal target_type As String, ByVal interval_type As String, ByVal stop_group_id As String, ByVal stop_reason_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_client_stop_chart", New Object() {company_id, company_key, object_type, object_id, target_type, interval_type, stop_group_id, stop_reason_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by Beginfensavo_get_client_stop_chart, blocking until the reply
        ''' is in if it has not arrived yet. A SOAP fault or transport error from that call is
        ''' thrown here, not from the Begin method.
        ''' </summary>
        Public Function Endfensavo_get_client_stop_chart(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Element 0 of the returned array is the operation's return value. Any ByRef or out
            ' values would follow it, and this operation has none.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType of a Nothing element yields Nothing, so callers should check the DataSet
            ' before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState, so this call cannot be told apart from
        ''' other pending stop-chart calls by UserState in the Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_client_stop_chartAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal object_id As String, ByVal target_type As String, ByVal interval_type As String, ByVal stop_group_id As String, ByVal stop_reason_id As String)
            Me.fensavo_get_client_stop_chartAsync(company_id, company_key, object_type, object_id, target_type, interval_type, stop_group_id, stop_reason_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant that returns immediately and later raises
        ''' fensavo_get_client_stop_chartCompleted. userState stays on the client and comes back on
        ''' the event args, which lets the caller match responses to requests when calls overlap.
        ''' The same value can also be given to the base class's CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_client_stop_chartAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal object_id As String, ByVal target_type As String, ByVal interval_type As String, ByVal stop_group_id As String, ByVal stop_reason_id As String, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call and then cached in
            ' the field. Every later call on this instance reuses it instead of allocating a new
            ' delegate.
            If (Me.fensavo_get_client_stop_chartOperationCompleted Is Nothing) Then
                Me.fensavo_get_client_stop_chartOperationCompleted = AddressOf Me.Onfensavo_get_client_stop_chartOperationCompleted
            End If
            ' The name and array here must stay identical to the ones in the Begin method. When
            ' the call ends, whether it succeeded, failed or was cancelled, the base class invokes
            ' the cached delegate with an InvokeCompletedEventArgs. It posts that invocation to
            ' the synchronization context that was current when InvokeAsync ran.
            Me.InvokeAsync("fensavo_get_client_stop_chart", New Object() {company_id, company_key, object_type, object_id, target_type, interval_type, stop_group_id, stop_reason_id}, Me.fensavo_get_client_stop_chartOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the base class's untyped completion callback to the typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_client_stop_chartOperationCompleted(ByVal arg As Object)
            ' fensavo_get_client_stop_chartCompletedEvent is the hidden delegate field that VB
            ' creates for the event. Testing it skips building event args when nobody has
            ' subscribed.
            If (Not (Me.fensavo_get_client_stop_chartCompletedEvent) Is Nothing) Then
                ' The CType throws InvalidCastException if arg is not an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. On a failed or
                ' cancelled call, Error or Cancelled is set and Results may hold no data, so
                ' handlers should check those first.
                RaiseEvent fensavo_get_client_stop_chartCompleted(Me, New fensavo_get_client_stop_chartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds this method to its SOAP action using document/literal style with wrapped
        ''' parameters. The request becomes one element named after the operation, with company_id
        ''' and company_key as child elements. The action text is split across two lines with &amp;
        ''' and a line continuation, and the joined string must equal the action the service
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_process_parameters_" & _ 
            "for_company_16_1_36", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_process_parameters_for_company_16_1_36(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocking call that sends both strings and waits on the calling thread. Run from a UI
            ' thread, it freezes the UI until the service answers or the proxy's Timeout expires.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_process_parameters_for_company_16_1_36", New Object() {company_id, company_key})
            ' A SOAP fault surfaces as an exception from Invoke before this line runs. Otherwise
            ' element 0 is the returned DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same two-string request as the synchronous method, started without blocking. The
        ''' returned IAsyncResult must later go to
        ''' Endfensavo_get_machine_process_parameters_for_company_16_1_36 to collect the data.
        ''' </summary>
        Public Function Beginfensavo_get_machine_process_parameters_for_company_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_process_parameters_for_company_16_1_36", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching Begin call if it is still running, then returns its DataSet. Any
        ''' error from that call is rethrown here.
        ''' </summary>
        Public Function Endfensavo_get_machine_process_parameters_for_company_16_1_36(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing userState, so both overloads share one code path and raise the
        ''' same Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_process_parameters_for_company_16_1_36Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_process_parameters_for_company_16_1_36Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately, and the data arrives through
        ''' fensavo_get_machine_process_parameters_for_company_16_1_36Completed. A pending call
        ''' started with a non-Nothing userState can be cancelled by passing that value to
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_process_parameters_for_company_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' AddressOf binds the handler to this instance, so completions for this operation come
            ' back to the proxy that started them.
            If (Me.fensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted = AddressOf Me.Onfensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted
            End If
            ' A new object array is built for each call, so a request already under way keeps the
            ' argument values it started with.
            Me.InvokeAsync("fensavo_get_machine_process_parameters_for_company_16_1_36", New Object() {company_id, company_key}, Me.fensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs once an asynchronous process-parameters request
        ''' ends.
        ''' </summary>
        Private Sub Onfensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion is dropped, including any Error it carries,
            ' because nothing else observes it.
            If (Not (Me.fensavo_get_machine_process_parameters_for_company_16_1_36CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args take the raw Results array. When the call succeeded, element 0
                ' holds the process-parameter DataSet.
                RaiseEvent fensavo_get_machine_process_parameters_for_company_16_1_36Completed(Me, New fensavo_get_machine_process_parameters_for_company_16_1_36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding for the department-statistics operation. The action
        ''' string is again joined from two pieces, so any edit has to keep the concatenated text
        ''' intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department_for_inte" & _ 
            "rval", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_department_for_interval(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal interval_type As String) As System.Data.DataSet
            ' department and interval_type follow the company pair in that order. For example,
            ' department "A" with interval_type "1" gives an array whose element 2 is "A" and
            ' element 3 is "1". Both are strings, so no check of their content happens on the
            ' client.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_for_interval", New Object() {company_id, company_key, department, interval_type})
            ' Returns Nothing rather than an empty DataSet if the response carries no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the department-statistics call. asyncState is never sent to the service;
        ''' it is only returned on the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_department_for_interval(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal interval_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_department_for_interval", New Object() {company_id, company_key, department, interval_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_get_statistics_department_for_interval.
        ''' Calling it before completion blocks the thread until the reply is in.
        ''' </summary>
        Public Function Endfensavo_get_statistics_department_for_interval(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_for_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal interval_type As String)
            Me.fensavo_get_statistics_department_for_intervalAsync(company_id, company_key, department, interval_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState, like asyncState in the Begin method, stays on the client and is never part of
        ''' the SOAP request.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_for_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal interval_type As String, ByVal userState As Object)
            If (Me.fensavo_get_statistics_department_for_intervalOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_department_for_intervalOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_for_intervalOperationCompleted
            End If
            ' Four-element array in the same order as the synchronous method's parameters. A
            ' change to the operation's parameters must be made in this array, the Begin array and
            ' the synchronous array together.
            Me.InvokeAsync("fensavo_get_statistics_department_for_interval", New Object() {company_id, company_key, department, interval_type}, Me.fensavo_get_statistics_department_for_intervalOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_department_for_intervalOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other handlers, here against the hidden field of
            ' fensavo_get_statistics_department_for_intervalCompleted.
            If (Not (Me.fensavo_get_statistics_department_for_intervalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results holds the statistics DataSet when the call succeeded.
                RaiseEvent fensavo_get_statistics_department_for_intervalCompleted(Me, New fensavo_get_statistics_department_for_intervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the DataSet operations, the recipe operation returns a single string, and its
        ''' action fits on one line.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_recipe", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_recipe(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_id As String, ByVal machine_id As String) As String
            ' Sends five strings: part_no, part_type_id and machine_id follow the company pair.
            ' All five are strings, so swapping part_type_id and machine_id here would still
            ' compile but would put each value in the other's slot.
            Dim results() As Object = Me.Invoke("fensavo_get_recipe", New Object() {company_id, company_key, part_no, part_type_id, machine_id})
            ' CType of a missing result gives Nothing, not an empty string, so callers need a
            ' Nothing check before using the recipe text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the recipe call, with the five strings in the same order as the
        ''' synchronous array.
        ''' </summary>
        Public Function Beginfensavo_get_recipe(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_recipe", New Object() {company_id, company_key, part_no, part_type_id, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the recipe text from a finished Begin call, or throws that call's fault or
        ''' transport error.
        ''' </summary>
        Public Function Endfensavo_get_recipe(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_recipeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_id As String, ByVal machine_id As String)
            Me.fensavo_get_recipeAsync(company_id, company_key, part_no, part_type_id, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Recipe requests started this way report through fensavo_get_recipeCompleted, so the
        ''' string result is read from the event args rather than returned.
        ''' </summary>
        Public Overloads Sub fensavo_get_recipeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_id As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_recipeOperationCompleted Is Nothing) Then
                Me.fensavo_get_recipeOperationCompleted = AddressOf Me.Onfensavo_get_recipeOperationCompleted
            End If
            ' Shares the fensavo_get_recipeOperationCompleted delegate with every other recipe
            ' call on this instance. Individual calls are told apart only by userState.
            Me.InvokeAsync("fensavo_get_recipe", New Object() {company_id, company_key, part_no, part_type_id, machine_id}, Me.fensavo_get_recipeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_recipeOperationCompleted(ByVal arg As Object)
            ' Skips building args when fensavo_get_recipeCompleted has no handlers.
            If (Not (Me.fensavo_get_recipeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Here element 0 of Results is the recipe string.
                RaiseEvent fensavo_get_recipeCompleted(Me, New fensavo_get_recipeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The create-alarm operation takes eighteen arguments and answers with a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_larm_code_16_1_36", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_larm_code_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String) As Boolean
            ' The eighteen-element array must match the parameter list position by position: 0
            ' company_id, 2 machine_id, 6 acknowledge_alarm, 7 mark_as_scrap, 12
            ' min_time_between_alarms, 13 log_alarm and 17 alarm_set_process_value_lower_value.
            ' The Booleans are boxed and sent as XML booleans. min_time_between_alarms and the
            ' raise and lower values are strings, so no numeric check happens on the client.
            Dim results() As Object = Me.Invoke("fensavo_create_larm_code_16_1_36", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value})
            ' VB's CType turns a Nothing element into False rather than throwing, so a missing
            ' return value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes the same eighteen arguments plus callback and asyncState, and neither of those two
        ''' is sent.
        ''' </summary>
        Public Function Beginfensavo_create_larm_code_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_larm_code_16_1_36", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from a finished create call, or throws that call's error.
        ''' </summary>
        Public Function Endfensavo_create_larm_code_16_1_36(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all eighteen values unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_larm_code_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String)
            Me.fensavo_create_larm_code_16_1_36Async(company_id, company_key, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_larm_code_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String, ByVal userState As Object)
            ' The delegate is cached per operation, so create and update alarm calls use separate
            ' completion fields and separate events.
            If (Me.fensavo_create_larm_code_16_1_36OperationCompleted Is Nothing) Then
                Me.fensavo_create_larm_code_16_1_36OperationCompleted = AddressOf Me.Onfensavo_create_larm_code_16_1_36OperationCompleted
            End If
            ' This array must stay element-for-element the same as the ones in the synchronous and
            ' Begin create methods. A slip in one of the three would only affect that calling
            ' style, which makes it easy to miss.
            Me.InvokeAsync("fensavo_create_larm_code_16_1_36", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value}, Me.fensavo_create_larm_code_16_1_36OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_larm_code_16_1_36OperationCompleted(ByVal arg As Object)
            ' Checks the hidden field of fensavo_create_larm_code_16_1_36Completed before doing
            ' any work.
            If (Not (Me.fensavo_create_larm_code_16_1_36CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the create call succeeds, element 0 of Results carries its Boolean outcome.
                RaiseEvent fensavo_create_larm_code_16_1_36Completed(Me, New fensavo_create_larm_code_16_1_36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The update-alarm operation has the same binding style as the create operation, under its
        ''' own action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_larm_code_16_1_36", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_larm_code_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String) As Boolean
            ' Same layout as the create call, with record_no inserted at index 2. This shifts
            ' every later field by one: machine_id moves from index 2 to 3, and
            ' alarm_set_process_value_lower_value moves from 17 to 18, giving nineteen elements.
            ' record_no is the only Integer and is sent as an XML int.
            Dim results() As Object = Me.Invoke("fensavo_update_larm_code_16_1_36", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value})
            ' A Nothing element reads as False here as well, the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form with the nineteen values in the update order; record_no must stay third.
        ''' </summary>
        Public Function Beginfensavo_update_larm_code_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_larm_code_16_1_36", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the update result once the Begin call has finished, or rethrows its error.
        ''' </summary>
        Public Function Endfensavo_update_larm_code_16_1_36(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_larm_code_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String)
            Me.fensavo_update_larm_code_16_1_36Async(company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through fensavo_update_larm_code_16_1_36Completed instead of returning the
        ''' Boolean.
        ''' </summary>
        Public Overloads Sub fensavo_update_larm_code_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal code As String, ByVal description As String, ByVal note As String, ByVal acknowledge_alarm As Boolean, ByVal mark_as_scrap As Boolean, ByVal ack_opc_record_link1 As String, ByVal ack_opc_record_link2 As String, ByVal ack_opc_record_value1 As String, ByVal ack_opc_record_value2 As String, ByVal min_time_between_alarms As String, ByVal log_alarm As Boolean, ByVal alarm_set_process_value_on_change As Boolean, ByVal alarm_set_process_value_record_link As String, ByVal alarm_set_process_value_raise_value As String, ByVal alarm_set_process_value_lower_value As String, ByVal userState As Object)
            If (Me.fensavo_update_larm_code_16_1_36OperationCompleted Is Nothing) Then
                Me.fensavo_update_larm_code_16_1_36OperationCompleted = AddressOf Me.Onfensavo_update_larm_code_16_1_36OperationCompleted
            End If
            ' Nineteen elements in the same order as the synchronous update array, with record_no
            ' boxed as an Integer at index 2.
            Me.InvokeAsync("fensavo_update_larm_code_16_1_36", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm, mark_as_scrap, ack_opc_record_link1, ack_opc_record_link2, ack_opc_record_value1, ack_opc_record_value2, min_time_between_alarms, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value}, Me.fensavo_update_larm_code_16_1_36OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_larm_code_16_1_36OperationCompleted(ByVal arg As Object)
            ' Checks the hidden field of fensavo_update_larm_code_16_1_36Completed before doing
            ' any work.
            If (Not (Me.fensavo_update_larm_code_16_1_36CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results element 0 holds the update's Boolean when the call succeeded.
                RaiseEvent fensavo_update_larm_code_16_1_36Completed(Me, New fensavo_update_larm_code_16_1_36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation mixes three strings with an Integer and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_ow_after_wo_start_SF180", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_ow_after_wo_start_SF180(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal cycles_multiply_with As Integer) As Boolean
            ' cycles_multiply_with is boxed into the array as an Integer. For example, machine_id
            ' "M1" with cycles_multiply_with 3 sends {company_id, company_key, "M1", 3}, and the 3
            ' goes out as an XML int.
            Dim results() As Object = Me.Invoke("fensavo_update_ow_after_wo_start_SF180", New Object() {company_id, company_key, machine_id, cycles_multiply_with})
            ' A Nothing result reads as False after the CType.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same four-argument request without blocking.
        ''' </summary>
        Public Function Beginfensavo_update_ow_after_wo_start_SF180(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal cycles_multiply_with As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_ow_after_wo_start_SF180", New Object() {company_id, company_key, machine_id, cycles_multiply_with}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if needed, then returns the Boolean or rethrows the call's error.
        ''' </summary>
        Public Function Endfensavo_update_ow_after_wo_start_SF180(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_ow_after_wo_start_SF180Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal cycles_multiply_with As Integer)
            Me.fensavo_update_ow_after_wo_start_SF180Async(company_id, company_key, machine_id, cycles_multiply_with, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through fensavo_update_ow_after_wo_start_SF180Completed. A pending call with a
        ''' non-Nothing userState can be cancelled through CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_update_ow_after_wo_start_SF180Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal cycles_multiply_with As Integer, ByVal userState As Object)
            If (Me.fensavo_update_ow_after_wo_start_SF180OperationCompleted Is Nothing) Then
                Me.fensavo_update_ow_after_wo_start_SF180OperationCompleted = AddressOf Me.Onfensavo_update_ow_after_wo_start_SF180OperationCompleted
            End If
            ' The array matches the synchronous method's order, with the Integer last.
            Me.InvokeAsync("fensavo_update_ow_after_wo_start_SF180", New Object() {company_id, company_key, machine_id, cycles_multiply_with}, Me.fensavo_update_ow_after_wo_start_SF180OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_ow_after_wo_start_SF180OperationCompleted(ByVal arg As Object)
            ' Skips building args when there is no subscriber.
            If (Not (Me.fensavo_update_ow_after_wo_start_SF180CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results is the Boolean outcome on success.
                RaiseEvent fensavo_update_ow_after_wo_start_SF180Completed(Me, New fensavo_update_ow_after_wo_start_SF180CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists stored images for a company, returned as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_list_of_stored_images", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_of_stored_images(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company pair is sent, so the service decides which rows the returned
            ' DataSet holds.
            Dim results() As Object = Me.Invoke("fensavo_get_list_of_stored_images", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the image-list call, sending the same two strings.
        ''' </summary>
        Public Function Beginfensavo_get_list_of_stored_images(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_list_of_stored_images", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the image-list DataSet, or Nothing if none came back, from a finished Begin
        ''' call.
        ''' </summary>
        Public Function Endfensavo_get_list_of_stored_images(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_list_of_stored_imagesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_list_of_stored_imagesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through fensavo_get_list_of_stored_imagesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_list_of_stored_imagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_list_of_stored_imagesOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_of_stored_imagesOperationCompleted = AddressOf Me.Onfensavo_get_list_of_stored_imagesOperationCompleted
            End If
            ' Same two-element array as the synchronous method.
            Me.InvokeAsync("fensavo_get_list_of_stored_images", New Object() {company_id, company_key}, Me.fensavo_get_list_of_stored_imagesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_list_of_stored_imagesOperationCompleted(ByVal arg As Object)
            ' Checks the hidden field of fensavo_get_list_of_stored_imagesCompleted before doing
            ' any work.
            If (Not (Me.fensavo_get_list_of_stored_imagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results is the image-list DataSet on success.
                RaiseEvent fensavo_get_list_of_stored_imagesCompleted(Me, New fensavo_get_list_of_stored_imagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from the plain image list, with the same two inputs. Its action
        ''' string is split across two lines, and the break falls inside the word information.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_list_of_stored_images_informatio" & _ 
            "n", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_of_stored_images_information(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends the same two strings as fensavo_get_list_of_stored_images but under a
            ' different operation name, so the service answers with this operation's DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_list_of_stored_images_information", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the image-information call.
        ''' </summary>
        Public Function Beginfensavo_get_list_of_stored_images_information(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_list_of_stored_images_information", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns that DataSet from a finished Begin call, or rethrows the call's error.
        ''' </summary>
        Public Function Endfensavo_get_list_of_stored_images_information(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_list_of_stored_images_informationAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_list_of_stored_images_informationAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_list_of_stored_images_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' First use creates and caches the completion delegate for the image-information
            ' operation.
            If (Me.fensavo_get_list_of_stored_images_informationOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_of_stored_images_informationOperationCompleted = AddressOf Me.Onfensavo_get_list_of_stored_images_informationOperationCompleted
            End If
            ' Starts the call and returns at once. The result comes back through the cached
            ' fensavo_get_list_of_stored_images_informationOperationCompleted delegate, posted to
            ' the synchronization context captured here.
            Me.InvokeAsync("fensavo_get_list_of_stored_images_information", New Object() {company_id, company_key}, Me.fensavo_get_list_of_stored_images_informationOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
