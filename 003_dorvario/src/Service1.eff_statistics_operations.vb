' Client proxy members that call a remote SOAP service for machine stop reasons and efficiency
' statistics over HTTP, by way of the SoapHttpClientProtocol base class. Operations are offered as
' a blocking call, a Begin/End pair and an event-based Async pair. Each form packs its arguments
' into an object array in declaration order and hands it, with the operation name, to the base
' class, which serializes the request and returns the response values as an object array whose
' first element is cast to the declared type. The Async forms create one completion delegate per
' operation on first use and keep it in a field shared by later calls. That delegate turns the
' base class's InvokeCompletedEventArgs into the operation's own Completed event and raises it
' only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_without_stopreason_2_4_I_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The completion delegate is created on the first async call and then kept, so every later
        ' call to this operation on the same proxy reuses one callback instance instead of
        ' allocating a new one.
        If (Me.fensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, sends the request without
        ' blocking, and later calls the stored delegate with InvokeCompletedEventArgs. Pending
        ' calls are keyed by userState, so overlapping calls on one proxy need distinct userState
        ' values or the base class throws ArgumentException. Passing the same userState to
        ' CancelAsync cancels the call.
        Me.InvokeAsync("fensavo_get_stop_without_stopreason_2_4_I_15_2_37", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date}, Me.fensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync once a response, fault or cancellation is known.
    ''' The base class always passes an InvokeCompletedEventArgs, boxed as Object to fit the
    ''' callback delegate.
    ''' </summary>
    Private Sub Onfensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted(ByVal arg As Object)
        ' VB stores an event's handlers in a hidden field named after the event plus "Event". Not
        ' binds more loosely than Is, so this test reads "field is not Nothing". With no
        ' subscribers nothing is raised, and the outcome, including any error, goes unseen.
        If (Not (Me.fensavo_get_stop_without_stopreason_2_4_I_15_2_37CompletedEvent) Is Nothing) Then
            ' The cast only restores the real type of arg. If anything other than
            ' InvokeCompletedEventArgs reached this method, it would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged, so a handler can tell a
            ' failed or cancelled call from a good one and match the result to the call that
            ' started it. Results carries the raw response array.
            RaiseEvent fensavo_get_stop_without_stopreason_2_4_I_15_2_37Completed(Me, New fensavo_get_stop_without_stopreason_2_4_I_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_partial_specific_stop_reason_info_" & _ 
        "15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_partial_specific_stop_reason_info_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal strStart_time As String, ByVal strEnd_time As String) As System.Data.DataSet
        ' Blocks until the response arrives. The name string lets the base class find this
        ' method's SOAP attribute by reflection, and the array is written element by element into
        ' the wrapped request. stop_number travels as an Integer and the two times as text,
        ' exactly as given. A server fault surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_get_partial_specific_stop_reason_info_15_2_37", New Object() {company_id, company_key, machine_id, stop_number, stop_code, strStart_time, strEnd_time})
        ' results(0) holds the operation's return value. A response without that element leaves
        ' Nothing, and CType passes Nothing through, so callers can receive Nothing instead of an
        ' empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_partial_specific_stop_reason_info_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request and returns at once. callback runs when the response is in, and
        ' asyncState is carried on the returned IAsyncResult. This method has no SOAP attribute of
        ' its own; it reaches the blocking method's metadata through the shared operation name.
        Return Me.BeginInvoke("fensavo_get_partial_specific_stop_reason_info_15_2_37", New Object() {company_id, company_key, machine_id, stop_number, stop_code, strStart_time, strEnd_time}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_partial_specific_stop_reason_info_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any transport error or server
        ' fault. It must be given the IAsyncResult returned by the matching Begin call on this
        ' same proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form, so both paths yield the same DataSet for the same
        ' response.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_partial_specific_stop_reason_info_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal strStart_time As String, ByVal strEnd_time As String)
        ' This short overload passes Nothing as userState. Because pending calls are keyed by
        ' userState, a second call through it before the first completes is rejected by the base
        ' class.
        Me.fensavo_get_partial_specific_stop_reason_info_15_2_37Async(company_id, company_key, machine_id, stop_number, stop_code, strStart_time, strEnd_time, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_partial_specific_stop_reason_info_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal userState As Object)
        ' The field backs every async call of this operation. Handlers should therefore subscribe
        ' once to the Completed event rather than once per call.
        If (Me.fensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted
        End If
        ' Same positional rule as the blocking form: the array must follow the parameter order of
        ' fensavo_get_partial_specific_stop_reason_info_15_2_37, with stop_number sent as an
        ' Integer.
        Me.InvokeAsync("fensavo_get_partial_specific_stop_reason_info_15_2_37", New Object() {company_id, company_key, machine_id, stop_number, stop_code, strStart_time, strEnd_time}, Me.fensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called back for every async completion of the partial-info request, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted(ByVal arg As Object)
        ' Without subscribers the response is dropped here. Attach the Completed handler before
        ' calling the Async method.
        If (Not (Me.fensavo_get_partial_specific_stop_reason_info_15_2_37CompletedEvent) Is Nothing) Then
            ' Unboxes the base class's completion data. Its Results array has the same shape as
            ' the one the blocking Invoke returns.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new args object is built for each completion. Only the state it receives here is
            ' seen by the handler, including any exception held in Error.
            RaiseEvent fensavo_get_partial_specific_stop_reason_info_15_2_37Completed(Me, New fensavo_get_partial_specific_stop_reason_info_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_split_stop_reason_by_dates_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_split_stop_reason_by_dates_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As String, ByVal dtEnd_stop1 As String, ByVal dtStart_stop2 As String, ByVal dtEnd_stop2 As String) As String
        ' Sends ten values in this fixed order. stop_no is a string here, unlike the integer
        ' stop_number of the partial-info call. The two start/end date pairs go out as text with
        ' no parsing or checks on the client, so any format rules are the server's.
        Dim results() As Object = Me.Invoke("fensavo_split_stop_reason_by_dates_15_2_37", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2})
        ' The response is a single string. An absent value comes back as Nothing rather than an
        ' empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_split_stop_reason_by_dates_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As String, ByVal dtEnd_stop1 As String, ByVal dtStart_stop2 As String, ByVal dtEnd_stop2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking counterpart of the split call. The argument array must match the blocking
        ' form's order, because the serializer maps values to request elements by position.
        Return Me.BeginInvoke("fensavo_split_stop_reason_by_dates_15_2_37", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_split_stop_reason_by_dates_15_2_37(ByVal asyncResult As System.IAsyncResult) As String
        ' Any fault raised by the server while splitting is rethrown here, not in the Begin call
        ' or the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast to String to match the blocking form. Under Option Strict Off a wrong type would
        ' still fail at run time here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_split_stop_reason_by_dates_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As String, ByVal dtEnd_stop1 As String, ByVal dtStart_stop2 As String, ByVal dtEnd_stop2 As String)
        ' Forwards with Nothing as userState, so only one split call through this overload may be
        ' pending per proxy at a time.
        Me.fensavo_split_stop_reason_by_dates_15_2_37Async(company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_split_stop_reason_by_dates_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As String, ByVal dtEnd_stop1 As String, ByVal dtStart_stop2 As String, ByVal dtEnd_stop2 As String, ByVal userState As Object)
        ' The delegate is created lazily on the first async split and then shared by all later
        ' ones.
        If (Me.fensavo_split_stop_reason_by_dates_15_2_37OperationCompleted Is Nothing) Then
            ' AddressOf binds to this proxy instance, so completions always come back to the same
            ' object that started them.
            Me.fensavo_split_stop_reason_by_dates_15_2_37OperationCompleted = AddressOf Me.Onfensavo_split_stop_reason_by_dates_15_2_37OperationCompleted
        End If
        ' Completion is reported through fensavo_split_stop_reason_by_dates_15_2_37Completed on
        ' the caller's captured context.
        Me.InvokeAsync("fensavo_split_stop_reason_by_dates_15_2_37", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, Me.fensavo_split_stop_reason_by_dates_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives every completion of the async split request, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub Onfensavo_split_stop_reason_by_dates_15_2_37OperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached, so an async split started without a
        ' subscriber finishes without any visible result.
        If (Not (Me.fensavo_split_stop_reason_by_dates_15_2_37CompletedEvent) Is Nothing) Then
            ' Restores the concrete completion type from the Object the delegate signature
            ' requires.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object wraps the raw results array. The string result, the error and the
            ' cancel flag all reach the handler through it.
            RaiseEvent fensavo_split_stop_reason_by_dates_15_2_37Completed(Me, New fensavo_split_stop_reason_by_dates_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_with_time_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stop_reason_with_time_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String) As System.Data.DataSet
        ' Six values: company credentials, machine, the date range as text, and one stop reason.
        ' The order must stay aligned with the parameter list because binding is positional.
        Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_with_time_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason})
        ' The report comes back as a DataSet. An empty response yields Nothing, so check the
        ' result before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_stop_reason_with_time_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the report request and returns without waiting. asyncState is not sent to the
        ' server; it is only handed back on the IAsyncResult.
        Return Me.BeginInvoke("fensavo_report_stop_reason_with_time_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_stop_reason_with_time_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the report is available if it is not already done, and rethrows any failure
        ' from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Mirrors the blocking return path, so code can switch between the synchronous and
        ' Begin/End forms without changing how it reads the result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_reason_with_time_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String)
        ' Convenience overload with no userState. Use the longer form when several report requests
        ' must be in flight at once.
        Me.fensavo_report_stop_reason_with_time_15_2_37Async(company_id, company_key, machine_id, start_date, stop_date, stop_reason, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_reason_with_time_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal userState As Object)
        ' One shared completion delegate per operation. Concurrent calls tell themselves apart by
        ' userState, not by separate delegates.
        If (Me.fensavo_report_stop_reason_with_time_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_report_stop_reason_with_time_15_2_37OperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_with_time_15_2_37OperationCompleted
        End If
        ' Events are raised on the context captured here. Starting from a UI thread therefore
        ' brings the Completed event back to that thread.
        Me.InvokeAsync("fensavo_report_stop_reason_with_time_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_report_stop_reason_with_time_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the report request.
    ''' </summary>
    Private Sub Onfensavo_report_stop_reason_with_time_15_2_37OperationCompleted(ByVal arg As Object)
        ' This check is what keeps a call with no subscribers from raising into an empty event.
        If (Not (Me.fensavo_report_stop_reason_with_time_15_2_37CompletedEvent) Is Nothing) Then
            ' Needed because the base class reports completion through an Object-typed callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as-is, so a handler should check them before using
            ' the report.
            RaiseEvent fensavo_report_stop_reason_with_time_15_2_37Completed(Me, New fensavo_report_stop_reason_with_time_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_department_eff_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_department_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' choice goes first as an Integer, ahead of the department filter and the text dates. Its
        ' meaning is defined by the server, and the proxy forwards it without checking its range.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_eff_15_2_37", New Object() {company_id, company_key, choice, department, start_date, stop_date})
        ' Department statistics come back as a DataSet taken from the first response value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistics_department_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the department query. The argument array is built just as in the
        ' blocking call.
        Return Me.BeginInvoke("fensavo_get_statistics_department_eff_15_2_37", New Object() {company_id, company_key, choice, department, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistics_department_eff_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Collects the department DataSet. The IAsyncResult must come from the matching Begin
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking call, so Nothing from the server stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_department_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As String, ByVal stop_date As String)
        ' No userState is passed, so a second department query through this overload must wait
        ' until the first has completed.
        Me.fensavo_get_statistics_department_eff_15_2_37Async(company_id, company_key, choice, department, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_department_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The department delegate is created on the first async call only, and later calls reuse
        ' it.
        If (Me.fensavo_get_statistics_department_eff_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_department_eff_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_eff_15_2_37OperationCompleted
        End If
        ' Parameter order must match fensavo_get_statistics_department_eff_15_2_37 exactly, since
        ' the array is bound by position.
        Me.InvokeAsync("fensavo_get_statistics_department_eff_15_2_37", New Object() {company_id, company_key, choice, department, start_date, stop_date}, Me.fensavo_get_statistics_department_eff_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the department query; it runs on the context captured at the start.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_department_eff_15_2_37OperationCompleted(ByVal arg As Object)
        ' No handlers means no event, and the result is lost.
        If (Not (Me.fensavo_get_statistics_department_eff_15_2_37CompletedEvent) Is Nothing) Then
            ' Recovers the base class's completion data from the Object argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results and status to the department Completed event.
            RaiseEvent fensavo_get_statistics_department_eff_15_2_37Completed(Me, New fensavo_get_statistics_department_eff_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_eff_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_zone_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Same shape as the department call, with a zone filter in the fourth position. Keep the
        ' order, because binding is positional.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_eff_15_2_37", New Object() {company_id, company_key, choice, zone, start_date, stop_date})
        ' The zone statistics DataSet is the first and only value used from the response.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistics_zone_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the zone query without blocking. callback may run on a worker thread, not the
        ' caller's.
        Return Me.BeginInvoke("fensavo_get_statistics_zone_eff_15_2_37", New Object() {company_id, company_key, choice, zone, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistics_zone_eff_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the zone query and returns its results array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast matches the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_zone_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards with Nothing as userState, so overlapping zone calls need the longer overload
        ' with distinct states.
        Me.fensavo_get_statistics_zone_eff_15_2_37Async(company_id, company_key, choice, zone, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_zone_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The lazy delegate for zone queries is shared by every call.
        If (Me.fensavo_get_statistics_zone_eff_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_zone_eff_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_eff_15_2_37OperationCompleted
        End If
        ' Completion is reported later through the zone Completed event, not through a return
        ' value.
        Me.InvokeAsync("fensavo_get_statistics_zone_eff_15_2_37", New Object() {company_id, company_key, choice, zone, start_date, stop_date}, Me.fensavo_get_statistics_zone_eff_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a zone query ends in success, failure or cancellation.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_zone_eff_15_2_37OperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody listens.
        If (Not (Me.fensavo_get_statistics_zone_eff_15_2_37CompletedEvent) Is Nothing) Then
            ' Unboxes the completion data.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results and status through to the zone Completed handlers.
            RaiseEvent fensavo_get_statistics_zone_eff_15_2_37Completed(Me, New fensavo_get_statistics_zone_eff_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_eff_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_category_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Category variant of the statistics query. choice is sent as an Integer and the category
        ' and dates as strings.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_eff_15_2_37", New Object() {company_id, company_key, choice, category, start_date, stop_date})
        ' The response's first value is cast to DataSet. A missing value gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistics_category_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the category query without blocking. The array order must match the blocking
        ' form.
        Return Me.BeginInvoke("fensavo_get_statistics_category_eff_15_2_37", New Object() {company_id, company_key, choice, category, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistics_category_eff_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the category query if needed and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking path.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_category_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As String, ByVal stop_date As String)
        ' No userState is passed, so only one category call through this overload can be pending
        ' per proxy.
        Me.fensavo_get_statistics_category_eff_15_2_37Async(company_id, company_key, choice, category, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_category_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The category delegate is created once, then reused.
        If (Me.fensavo_get_statistics_category_eff_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_category_eff_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_eff_15_2_37OperationCompleted
        End If
        ' Handlers see results only through fensavo_get_statistics_category_eff_15_2_37Completed.
        Me.InvokeAsync("fensavo_get_statistics_category_eff_15_2_37", New Object() {company_id, company_key, choice, category, start_date, stop_date}, Me.fensavo_get_statistics_category_eff_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the category query, run on the captured context.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_category_eff_15_2_37OperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no handler is attached.
        If (Not (Me.fensavo_get_statistics_category_eff_15_2_37CompletedEvent) Is Nothing) Then
            ' Restores InvokeCompletedEventArgs from the Object argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results and status for the category Completed handlers.
            RaiseEvent fensavo_get_statistics_category_eff_15_2_37Completed(Me, New fensavo_get_statistics_category_eff_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_eff_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As Double
        ' Sends five values: company credentials, one machine, and the date range as text. Unlike
        ' the statistics queries, there is no choice argument and the result is a single number.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_eff_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date})
        ' If the first result is Nothing, VB's conversion yields 0.0 rather than an exception. A
        ' zero therefore does not by itself prove the server computed zero.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_machine_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the single-machine efficiency request without blocking.
        Return Me.BeginInvoke("fensavo_get_machine_eff_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_machine_eff_15_2_37(ByVal asyncResult As System.IAsyncResult) As Double
        ' Rethrows any failure of the efficiency request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Double conversion as the blocking form, including 0.0 for a Nothing value.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards with Nothing as userState, so overlapping efficiency calls through this
        ' overload are rejected.
        Me.fensavo_get_machine_eff_15_2_37Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' One completion delegate is shared by all async efficiency calls.
        If (Me.fensavo_get_machine_eff_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_eff_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_machine_eff_15_2_37OperationCompleted
        End If
        ' The Double result reaches handlers later through the Completed event.
        Me.InvokeAsync("fensavo_get_machine_eff_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_machine_eff_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the efficiency request.
    ''' </summary>
    Private Sub Onfensavo_get_machine_eff_15_2_37OperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handlers are attached.
        If (Not (Me.fensavo_get_machine_eff_15_2_37CompletedEvent) Is Nothing) Then
            ' Unboxes the completion data.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Double is still boxed inside Results at this point; the args object receives the
            ' raw array.
            RaiseEvent fensavo_get_machine_eff_15_2_37Completed(Me, New fensavo_get_machine_eff_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_my_machines_eff_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' The fourth argument is named who and is sent as given, after choice. The server decides
        ' which machines it selects.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_eff_15_2_37", New Object() {company_id, company_key, choice, who, start_date, stop_date})
        ' The machines statistics come back as a DataSet from the first response value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistics_my_machines_eff_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same query without blocking. asyncState returns on the IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_eff_15_2_37", New Object() {company_id, company_key, choice, who, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistics_my_machines_eff_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits if needed and rethrows any failure of the query.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_my_machines_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As String, ByVal stop_date As String)
        ' No userState is passed, so this overload allows one pending call at a time.
        Me.fensavo_get_statistics_my_machines_eff_15_2_37Async(company_id, company_key, choice, who, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_my_machines_eff_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The delegate is created on first use and shared by every async call of this query.
        If (Me.fensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted
        End If
        ' Order must follow fensavo_get_statistics_my_machines_eff_15_2_37, since the array is
        ' bound by position.
        Me.InvokeAsync("fensavo_get_statistics_my_machines_eff_15_2_37", New Object() {company_id, company_key, choice, who, start_date, stop_date}, Me.fensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the query ends, on the context captured at the start.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted(ByVal arg As Object)
        ' Without subscribers the outcome is not reported.
        If (Not (Me.fensavo_get_statistics_my_machines_eff_15_2_37CompletedEvent) Is Nothing) Then
            ' Restores the completion data type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results and status to the Completed handlers for this query.
            RaiseEvent fensavo_get_statistics_my_machines_eff_15_2_37Completed(Me, New fensavo_get_statistics_my_machines_eff_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_machine_divided_new_15_2" & _ 
        "_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_machine_divided_new_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Machine-level statistics query: choice, then machine_id, then the text date range. This
        ' order must match the parameter list because binding is positional.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_divided_new_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date})
        ' The first response value is returned as a DataSet, or Nothing if it is absent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistics_machine_divided_new_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the machine statistics query, reusing the blocking method's SOAP
        ' metadata through the shared name.
        Return Me.BeginInvoke("fensavo_get_statistics_machine_divided_new_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistics_machine_divided_new_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be given the IAsyncResult from the matching Begin call; it rethrows any server
        ' fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Mirrors the blocking cast.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistics_machine_divided_new_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
        ' Delegates to the overload that takes userState, passing Nothing. Overlapping calls
        ' through this path are therefore rejected while one is pending.
        Me.fensavo_get_statistics_machine_divided_new_15_2_37Async(company_id, company_key, choice, machine_id, start_date, stop_date, Nothing)
    End Sub
    
End Class
