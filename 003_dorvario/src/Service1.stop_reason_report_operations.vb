' Client-side proxy methods that call report operations on a SOAP web service and return each
' report as a DataSet. Each remote operation has up to three call styles. A blocking call goes
' through Invoke. A Begin/End pair goes through BeginInvoke and EndInvoke, and the caller keeps
' the IAsyncResult to collect the result. An event-based Async method goes through InvokeAsync,
' and its completion passes through a private handler that raises a typed Completed event. Every
' style for one operation builds the same ordered argument array, and the inherited
' SoapHttpClientProtocol serializes that array by position against the method's parameter list.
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
        ''' Collects the result of a call started through BeginInvoke for this operation. EndInvoke
        ''' waits if the response has not arrived yet. It also rethrows any SOAP fault or transport
        ''' error from the call, so failures surface here and not in the callback.
        ''' </summary>
        Public Function Endfensavo_report_special_function2_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns a plain Object, so it is cast to an array. Element 0 holds the
            ' operation's return value. This operation has no ByRef parameters, so nothing else is
            ' read.
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            ' A Nothing response gives Nothing. A value of another type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not need to tell calls apart. It forwards Nothing as
        ''' userState, so the Completed event reports Nothing as its UserState.
        ''' </summary>
        Public Overloads Sub fensavo_report_special_function2_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_special_function2_15_2_15Async(company_id, company_key, part_no, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and delivers the outcome only through the
        ''' fensavo_report_special_function2_15_2_15Completed event. A handler must be attached
        ''' before the call finishes, or the result is dropped by the completion handler below.
        ''' </summary>
        Public Overloads Sub fensavo_report_special_function2_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and then reused.
            ' Every later call on this instance shares the one delegate bound to this instance's
            ' handler.
            If (Me.fensavo_report_special_function2_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_special_function2_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_special_function2_15_2_15OperationCompleted
            End If
            ' The five strings go in service order: company_id, company_key, part_no, start_date,
            ' stop_date at indexes 0 to 4. Swapping two entries still compiles but sends each
            ' value under the wrong parameter. userState is not sent and comes back unchanged in
            ' the event arguments.
            Me.InvokeAsync("fensavo_report_special_function2_15_2_15", New Object() {company_id, company_key, part_no, start_date, stop_date}, Me.fensavo_report_special_function2_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
        ''' started. It turns the framework's generic completion data into this operation's typed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_report_special_function2_15_2_15OperationCompleted(ByVal arg As Object)
            ' The event's compiler-generated backing field is Nothing when no handler is attached.
            ' In that case no event arguments are built, and the result and any error of the call
            ' are not passed on.
            If (Not (Me.fensavo_report_special_function2_15_2_15CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion callback an InvokeCompletedEventArgs, which is
                ' why this direct cast is used.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged. Handlers
                ' use Error and Cancelled to decide whether Results holds a report.
                RaiseEvent fensavo_report_special_function2_15_2_15Completed(Me, New fensavo_report_special_function2_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the request and waits for the DataSet. The attribute sets the
        ''' SOAP action, the namespaces and literal, wrapped encoding. The request body is therefore
        ''' one element named after the operation, with one child per parameter. Those child names
        ''' come from the parameter names, so renaming a parameter here changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_new(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' The first argument to Invoke must equal this method's name, because the base class
            ' looks up the method's SOAP metadata by that name. The seven entries must follow the
            ' parameter order, with choice at index 2 and stop_reason at index 6. choice and the
            ' two dates are typed Integer and Date, not strings, and are serialized as such.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason})
            ' Any SOAP fault or network failure is thrown from Invoke before this line. Only a
            ' completed response reaches the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult. The caller keeps
        ''' it and later passes it to Endfensavo_report_stop_reason_new. callback, when given, runs
        ''' once the response is ready, not necessarily on the calling thread.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_new(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built exactly as in the blocking call, so both paths send
            ' identical requests.
            Return Me.BeginInvoke("fensavo_report_stop_reason_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call if needed, then returns the deserialized DataSet, or rethrows the
        ''' error the call ended with.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards Nothing, which suits a single outstanding call
        ''' whose handler does not need to identify it.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_report_stop_reason_newAsync(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant whose outcome arrives through
        ''' fensavo_report_stop_reason_newCompleted. A distinct userState per call lets one handler
        ''' tell overlapping requests apart. The same object can be passed to CancelAsync to cancel
        ''' just this call.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' Lazy creation keeps one delegate for all calls on this instance. The delegate only
            ' forwards to the private handler below.
            If (Me.fensavo_report_stop_reason_newOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_newOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_newOperationCompleted
            End If
            ' The same seven-element array as the blocking call, with choice boxed as an Integer
            ' and the dates as Date values.
            Me.InvokeAsync("fensavo_report_stop_reason_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_report_stop_reason_newOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called back by InvokeAsync. It only wraps the framework result in this operation's typed
        ''' event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_newOperationCompleted(ByVal arg As Object)
            ' With no subscribers the finished call's data and error are dropped silently. A
            ' caller using the Async form must subscribe first to see failures.
            If (Not (Me.fensavo_report_stop_reason_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is passed as sender, so a handler attached to several proxy instances can
                ' tell which one finished.
                RaiseEvent fensavo_report_stop_reason_newCompleted(Me, New fensavo_report_stop_reason_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Range report. Each filter dimension (department, category, zone, machine, action) takes
        ''' a from and a to value. The period is passed as start_date and stop_date strings, not
        ''' Date values, so their text is sent as given and not validated here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_internal_activity_action_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Fourteen values in fixed order: company_id and company_key at 0 and 1, five from/to
            ' pairs at 2 through 11, then start_date at 12 and stop_date at 13. A new filter must
            ' be added in the same place in this array, the Begin and Async arrays and the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_report_internal_activity_action_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date})
            ' Element 0 of the response array is the report. No other output values are read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same fourteen filter arguments. callback and asyncState are
        ''' kept by the framework and handed back through the IAsyncResult; they are not sent to the
        ''' service.
        ''' </summary>
        Public Function Beginfensavo_report_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_internal_activity_action_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call. If the request is still in flight, the calling thread
        ''' waits here.
        ''' </summary>
        Public Function Endfensavo_report_internal_activity_action_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The Object returned by EndInvoke holds the response values in the same layout as the
            ' blocking call's results.
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Two overlapping calls made through this overload give the
        ''' Completed handler no value that tells them apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_internal_activity_action_listAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fifteen-parameter form. The last argument is only carried through to the Completed event
        ''' and is not part of the request.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The field is read and set without a lock. Threads racing here would each store a
            ' delegate to the same handler, so calls still complete through that handler.
            If (Me.fensavo_report_internal_activity_action_listOperationCompleted Is Nothing) Then
                Me.fensavo_report_internal_activity_action_listOperationCompleted = AddressOf Me.Onfensavo_report_internal_activity_action_listOperationCompleted
            End If
            ' Request array identical to the blocking call: fourteen entries, dates last.
            Me.InvokeAsync("fensavo_report_internal_activity_action_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date}, Me.fensavo_report_internal_activity_action_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the action-list call. It runs once per InvokeAsync call made by
        ''' the method above.
        ''' </summary>
        Private Sub Onfensavo_report_internal_activity_action_listOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the result is discarded, when no handler is subscribed.
            If (Not (Me.fensavo_report_internal_activity_action_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the call's userState, so handlers can match this
                ' completion to the request that started it.
                RaiseEvent fensavo_report_internal_activity_action_listCompleted(Me, New fensavo_report_internal_activity_action_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same filters as the action list plus a status range. The status pair is added after
        ''' stop_date, not next to the other ranges, which matters when building the argument
        ''' arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_internal_activity_action_list_2_5_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_internal_activity_action_list_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String) As System.Data.DataSet
            ' Sixteen values: the fourteen of the action list in the same positions, then
            ' status_from at 14 and status_to at 15.
            Dim results() As Object = Me.Invoke("fensavo_report_internal_activity_action_list_2_5_B", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date, status_from, status_to})
            ' Cast of the single response value. A Nothing response passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the sixteen-value request. callback and asyncState follow the filters and
        ''' stay on the client side.
        ''' </summary>
        Public Function Beginfensavo_report_internal_activity_action_list_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array as the blocking call, so the Begin/End path and the blocking path produce
            ' the same report.
            Return Me.BeginInvoke("fensavo_report_internal_activity_action_list_2_5_B", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date, status_from, status_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from the Begin call above. Exceptions from the request
        ''' surface here.
        ''' </summary>
        Public Function Endfensavo_report_internal_activity_action_list_2_5_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState. It is meant for one pending call at a time when the
        ''' handler does not need to identify it.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_action_list_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String)
            Me.fensavo_report_internal_activity_action_list_2_5_BAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date, status_from, status_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. The report is delivered through
        ''' fensavo_report_internal_activity_action_list_2_5_BCompleted once the response arrives.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_action_list_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal action_from As String, ByVal action_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String, ByVal userState As Object)
            ' First use binds the shared completion delegate, and later calls reuse it.
            If (Me.fensavo_report_internal_activity_action_list_2_5_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_internal_activity_action_list_2_5_BOperationCompleted = AddressOf Me.Onfensavo_report_internal_activity_action_list_2_5_BOperationCompleted
            End If
            ' Sixteen entries in the same order as the blocking call, ending with the status pair.
            Me.InvokeAsync("fensavo_report_internal_activity_action_list_2_5_B", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, action_from, action_to, start_date, stop_date, status_from, status_to}, Me.fensavo_report_internal_activity_action_list_2_5_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into the typed event for the status-filtered action list.
        ''' </summary>
        Private Sub Onfensavo_report_internal_activity_action_list_2_5_BOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached.
            If (Not (Me.fensavo_report_internal_activity_action_list_2_5_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed as received, so a failed or cancelled call still
                ' reaches the handler, just without a usable result.
                RaiseEvent fensavo_report_internal_activity_action_list_2_5_BCompleted(Me, New fensavo_report_internal_activity_action_list_2_5_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Smallest of the range reports: credentials, a string period and a status range, six
        ''' values in total.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_internal_activity_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_internal_activity_checklist(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String) As System.Data.DataSet
            ' Order is company_id, company_key, start_date, stop_date, status_from, status_to. As
            ' in the sixteen-value report, the status pair follows the dates.
            Dim results() As Object = Me.Invoke("fensavo_report_internal_activity_checklist", New Object() {company_id, company_key, start_date, stop_date, status_from, status_to})
            ' Response element 0 is cast to the DataSet returned to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the six checklist values. asyncState comes back through the
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_report_internal_activity_checklist(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_internal_activity_checklist", New Object() {company_id, company_key, start_date, stop_date, status_from, status_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the checklist DataSet, or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_report_internal_activity_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String)
            Me.fensavo_report_internal_activity_checklistAsync(company_id, company_key, start_date, stop_date, status_from, status_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the checklist request and reports through
        ''' fensavo_report_internal_activity_checklistCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_internal_activity_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal status_from As String, ByVal status_to As String, ByVal userState As Object)
            ' The delegate is created once and reused for later checklist calls on this instance.
            If (Me.fensavo_report_internal_activity_checklistOperationCompleted Is Nothing) Then
                Me.fensavo_report_internal_activity_checklistOperationCompleted = AddressOf Me.Onfensavo_report_internal_activity_checklistOperationCompleted
            End If
            ' The same six-value array as the blocking call, in the same order.
            Me.InvokeAsync("fensavo_report_internal_activity_checklist", New Object() {company_id, company_key, start_date, stop_date, status_from, status_to}, Me.fensavo_report_internal_activity_checklistOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the checklist call.
        ''' </summary>
        Private Sub Onfensavo_report_internal_activity_checklistOperationCompleted(ByVal arg As Object)
            ' A missing handler means the result and any error are not passed on.
            If (Not (Me.fensavo_report_internal_activity_checklistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded unchanged to the typed arguments.
                RaiseEvent fensavo_report_internal_activity_checklistCompleted(Me, New fensavo_report_internal_activity_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stop-reason report with Date values for the period and a part_no filter after
        ''' stop_reason.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_2_3_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_2_3_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String) As System.Data.DataSet
            ' Seven values. Compared with fensavo_report_stop_reason_new there is no choice
            ' argument, so machine_id moves to index 2, and part_no is added at index 6.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_2_3_A", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no})
            ' Response element 0 is the report.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same seven values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_2_3_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_reason_2_3_A", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the stop-reason DataSet. EndInvoke waits if the call has not finished.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_2_3_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_2_3_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String)
            Me.fensavo_report_stop_reason_2_3_AAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and raises fensavo_report_stop_reason_2_3_ACompleted when it
        ''' finishes.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_2_3_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal userState As Object)
            ' Lazily binds the completion delegate and keeps it for later calls.
            If (Me.fensavo_report_stop_reason_2_3_AOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_2_3_AOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_2_3_AOperationCompleted
            End If
            ' Array matches the blocking call: machine_id, the two dates, stop_reason, then
            ' part_no.
            Me.InvokeAsync("fensavo_report_stop_reason_2_3_A", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no}, Me.fensavo_report_stop_reason_2_3_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the framework completion for this operation's event.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_2_3_AOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is subscribed.
            If (Not (Me.fensavo_report_stop_reason_2_3_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_reason_2_3_ACompleted(Me, New fensavo_report_stop_reason_2_3_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list and order as fensavo_report_stop_reason_2_3_A. Only the operation
        ''' name and SOAP action differ, so the service selects the report by the operation it
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String) As System.Data.DataSet
            ' The name string must match this method's name for Invoke to find the matching SOAP
            ' metadata. Copying the 2_3_A line without changing it would send the other operation.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_2_6_B", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same seven values as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_reason_2_6_B", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the result of the Begin call above, rethrowing any fault it ended with.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String)
            Me.fensavo_report_stop_reason_2_6_BAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start, with the result delivered through
        ''' fensavo_report_stop_reason_2_6_BCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal userState As Object)
            ' Binds the completion delegate on first use only.
            If (Me.fensavo_report_stop_reason_2_6_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_2_6_BOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_2_6_BOperationCompleted
            End If
            ' Seven-value array in the same order as the blocking call.
            Me.InvokeAsync("fensavo_report_stop_reason_2_6_B", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, part_no}, Me.fensavo_report_stop_reason_2_6_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this operation.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_2_6_BOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.fensavo_report_stop_reason_2_6_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_reason_2_6_BCompleted(Me, New fensavo_report_stop_reason_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Range report with a shift range in place of the action range, and Date values for the
        ''' period.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_ort", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_ort(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Fourteen values. shift_from and shift_to sit at 10 and 11, where the action list has
            ' its action pair, and the dates at 12 and 13 are typed Date.
            Dim results() As Object = Me.Invoke("fensavo_report_ort", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the fourteen values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_ort(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_ort", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the DataSet, or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_report_ort(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_report_ortAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_ortAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and raises fensavo_report_ortCompleted on completion.
        ''' </summary>
        Public Overloads Sub fensavo_report_ortAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.fensavo_report_ortOperationCompleted Is Nothing) Then
                Me.fensavo_report_ortOperationCompleted = AddressOf Me.Onfensavo_report_ortOperationCompleted
            End If
            ' Array identical to the blocking call.
            Me.InvokeAsync("fensavo_report_ort", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_ortOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the completion into the typed event for this report.
        ''' </summary>
        Private Sub Onfensavo_report_ortOperationCompleted(ByVal arg As Object)
            ' No handler means no event and a discarded result.
            If (Not (Me.fensavo_report_ortCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_ortCompleted(Me, New fensavo_report_ortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stop-reason report with six values: no part_no, otherwise the same order as
        ''' fensavo_report_stop_reason_2_3_A.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_with_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_with_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' machine_id at 2, dates at 3 and 4, stop_reason at 5.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_with_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the six-value request.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_with_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_reason_with_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_with_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_with_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_report_stop_reason_with_timeAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and reports through fensavo_report_stop_reason_with_timeCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_with_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' Lazily binds the shared completion delegate.
            If (Me.fensavo_report_stop_reason_with_timeOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_with_timeOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_with_timeOperationCompleted
            End If
            ' Same six-value array as the blocking call.
            Me.InvokeAsync("fensavo_report_stop_reason_with_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_report_stop_reason_with_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this operation.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_with_timeOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.fensavo_report_stop_reason_with_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_reason_with_timeCompleted(Me, New fensavo_report_stop_reason_with_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same six parameters as fensavo_report_stop_reason_with_time. Only the operation name and
        ''' SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_with_time_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_with_time_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' The string must match this method's name so Invoke uses this method's SOAP metadata.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_with_time_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form that returns an IAsyncResult for a later EndInvoke on this operation.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_with_time_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument array identical to the blocking call above.
            Return Me.BeginInvoke("fensavo_report_stop_reason_with_time_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
