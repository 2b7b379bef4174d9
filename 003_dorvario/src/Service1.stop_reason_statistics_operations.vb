' Wraps a set of remote SOAP operations that return stop-reason statistics as DataSet objects, and
' gives each operation up to three ways to be called on the same proxy instance: a blocking call,
' a Begin/End pair, and an event-based Async call. Every call packs the caller's arguments, in
' declaration order, into an object array and hands it with the operation name to the
' SoapHttpClientProtocol base class, which serializes the request, posts it and deserializes the
' reply. The Async path keeps one completion delegate field per operation, created on first use
' and then reused. When a call finishes, the base class passes the outcome to a private handler,
' which repackages it and raises that operation's Completed event. A Begin call must be paired
' with its own End call, passing back the IAsyncResult it returned, to get the DataSet or the
' error.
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
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted(ByVal arg As Object)
            ' Completion handler for the 3_0_N operation, invoked by the base class once its
            ' asynchronous request ends. It checks the event's backing field first, so the typed
            ' arguments object is only built when at least one handler is attached. With no
            ' subscribers the outcome is simply dropped.
            If (Not (Me.fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs;
                ' any other object would make CType throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied through unchanged, so a failed or cancelled call
                ' still raises this event instead of throwing. Handlers therefore have to look at
                ' those values themselves before using the result.
                RaiseEvent fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompleted(Me, New fensavo_get_statistics_stop_reason_historical_shift_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_histor"& _ 
            "ical_shift_16_1_27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_historical_shift_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal bolPareto As Boolean) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It finds this method by
            ' the given name to read the SoapDocumentMethodAttribute above, so the string must
            ' stay identical to the method name. Values are matched to parameters by position, so
            ' the array must keep the order company_id, company_key, machine_id, shifts_back,
            ' bolPareto. A SOAP fault or transport failure surfaces here as an exception, not as a
            ' return value.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_historical_shift_16_1_27", New Object() {company_id, company_key, machine_id, shifts_back, bolPareto})
            ' The response array holds the return value at index 0, followed by any out
            ' parameters; this operation has none. If the reply carries no DataSet, the element is
            ' Nothing and CType passes Nothing back to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_historical_shift_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal bolPareto As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback, if
            ' given, is called when the response is ready, and asyncState travels with the
            ' returned IAsyncResult for the caller's own use. The DataSet can only be obtained by
            ' passing that IAsyncResult to the matching End method.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_historical_shift_16_1_27", New Object() {company_id, company_key, machine_id, shifts_back, bolPareto}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_historical_shift_16_1_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running, then returns the deserialized
            ' response array. Any transport error or SOAP fault from the request is thrown here
            ' rather than from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element 0 exactly as the blocking form does, so callers can switch between
            ' the two forms without changing how they handle the result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shift_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal bolPareto As Boolean)
            ' Convenience overload that passes Nothing as userState. Callers that start
            ' overlapping calls of this operation need the other overload to tell the completions
            ' apart in the event arguments.
            Me.fensavo_get_statistics_stop_reason_historical_shift_16_1_27Async(company_id, company_key, machine_id, shifts_back, bolPareto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shift_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal bolPareto As Boolean, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and then reused, so later
            ' calls build no new delegate and all calls of this operation share one handler.
            If (Me.fensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance's private handler, so completions
                ' come back through the 16_1_27 Completed event of the same proxy object.
                Me.fensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class captures the caller's
            ' synchronization context and later posts the completion delegate there, so in a UI
            ' application the Completed event arrives on the UI thread. userState is stored with
            ' the operation and can also be passed to CancelAsync to stop it.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_historical_shift_16_1_27", New Object() {company_id, company_key, machine_id, shifts_back, bolPareto}, Me.fensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted(ByVal arg As Object)
            ' Runs once for each finished Async call of 16_1_27, including failed and cancelled
            ' ones. If nothing is subscribed, no event is raised and the outcome is lost.
            If (Not (Me.fensavo_get_statistics_stop_reason_historical_shift_16_1_27CompletedEvent) Is Nothing) Then
                ' arg carries the same response array that the blocking form reads at index 0,
                ' together with the error, the cancellation flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four base-class values in the args type for this operation. The sender
                ' is this proxy, so one handler can serve several proxy instances and still tell
                ' them apart.
                RaiseEvent fensavo_get_statistics_stop_reason_historical_shift_16_1_27Completed(Me, New fensavo_get_statistics_stop_reason_historical_shift_16_1_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_departmen"& _ 
            "t_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_department_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' Sends department, choice and intervall as the third to fifth values. With the
            ' wrapped literal style, the server receives each value under the name of its
            ' parameter in this signature, so renaming a parameter changes the request XML.
            ' Neither choice nor intervall is range-checked here; any Integer, including zero or a
            ' negative value, is sent as is.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_department_3_0_C", New Object() {company_id, company_key, department, choice, intervall})
            ' The DataSet is deserialized afresh from each response, so a caller may alter it
            ' without affecting the result of any other call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_department_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments are copied into the array at this point, so changing the caller's
            ' variables after this returns has no effect on the request being sent.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_department_3_0_C", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_department_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Expects the IAsyncResult returned by the matching Begin call and blocks until that
            ' request completes. Errors raised during the request are rethrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Delegates to the six-argument overload with Nothing as userState, so the Completed
            ' event reports UserState as Nothing for calls started this way.
            Me.fensavo_get_statistics_stop_reason_department_3_0_CAsync(company_id, company_key, department, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' This delegate field belongs to department_3_0_C alone. Each operation has its own
            ' field because sharing one would route completions to another operation's event.
            If (Me.fensavo_get_statistics_stop_reason_department_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_department_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_department_3_0_COperationCompleted
            End If
            ' The operation name string determines both the attribute metadata and the return type
            ' used to read the reply. It must therefore match the department_3_0_C method exactly,
            ' even though the call starts from this Async wrapper.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_department_3_0_C", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_stop_reason_department_3_0_COperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_department_3_0_COperationCompleted(ByVal arg As Object)
            ' Raises department_3_0_C Completed only when a handler is attached; the typed
            ' arguments are built only in that case.
            If (Not (Me.fensavo_get_statistics_stop_reason_department_3_0_CCompletedEvent) Is Nothing) Then
                ' The result, error, cancellation flag and user state all come from the base
                ' class's single InvokeCompletedEventArgs for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context that InvokeAsync captured, so handlers in a
                ' UI application may touch controls directly.
                RaiseEvent fensavo_get_statistics_stop_reason_department_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_department_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_departmen"& _
            "t_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_department_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' Takes the same five inputs as the C variant but uses a distinct SOAP action and
            ' operation name. In this client the two differ only in which server operation
            ' receives the request, so swapping the name strings would quietly call the other
            ' operation.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_department_3_0_D", New Object() {company_id, company_key, department, choice, intervall})
            ' Returns element 0 of the response, which is Nothing when the reply holds no DataSet;
            ' callers should test for that before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_department_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form for department_3_0_D; the IAsyncResult it returns is the only way to
            ' collect this call's result through the matching End method.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_department_3_0_D", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_department_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the department_3_0_D request tied to asyncResult finishes, then returns
            ' its response array or throws its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Passes Nothing as userState; use the six-argument overload when several
            ' department_3_0_D calls may be pending at once.
            Me.fensavo_get_statistics_stop_reason_department_3_0_DAsync(company_id, company_key, department, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Lazy per-operation delegate cache, as for the other operations, here bound to the
            ' department_3_0_D handler.
            If (Me.fensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted
            End If
            ' The values go in the same positional order as the blocking call, so the Async, Begin
            ' and blocking forms send identical requests for identical arguments.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_department_3_0_D", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted(ByVal arg As Object)
            ' Skips building the args object when nobody listens to department_3_0_D Completed.
            If (Not (Me.fensavo_get_statistics_stop_reason_department_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the Error and Cancelled flags unchanged, so they must check them
                ' before trusting the result.
                RaiseEvent fensavo_get_statistics_stop_reason_department_3_0_DCompleted(Me, New fensavo_get_statistics_stop_reason_department_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_zone_3_0_C"& _
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_zone_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' Sends zone in place of department; the remaining inputs and the DataSet return
            ' follow the same pattern. The zone string is passed as given, so Nothing or an empty
            ' value reaches the server unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_zone_3_0_C", New Object() {company_id, company_key, zone, choice, intervall})
            ' Index 0 is the operation's return value; any out parameters would follow it, and
            ' this operation has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_zone_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of zone_3_0_C; exceptions from the request are deferred until the
            ' matching End call.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_zone_3_0_C", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_zone_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the zone_3_0_C request; calling it before the request finishes simply
            ' waits for it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Forwards with a Nothing userState, so results of this call cannot be told apart from
            ' other calls started without a state object.
            Me.fensavo_get_statistics_stop_reason_zone_3_0_CAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Created once per proxy instance on the first zone_3_0_C Async call, then reused.
            If (Me.fensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted
            End If
            ' Starts zone_3_0_C asynchronously; completion reaches the private handler through the
            ' cached delegate.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_zone_3_0_C", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted(ByVal arg As Object)
            ' Called after each zone_3_0_C Async call; raises nothing when there are no
            ' subscribers.
            If (Not (Me.fensavo_get_statistics_stop_reason_zone_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base-class outcome into the zone_3_0_C specific args, sent from
                ' this proxy.
                RaiseEvent fensavo_get_statistics_stop_reason_zone_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_zone_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_zone_3_0_D"& _
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_zone_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' D variant of the zone query, with identical inputs; only the operation name and SOAP
            ' action differ from zone_3_0_C.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_zone_3_0_D", New Object() {company_id, company_key, zone, choice, intervall})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_zone_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Captures the zone_3_0_D arguments now and returns immediately; pair it with the
            ' matching End call.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_zone_3_0_D", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_zone_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and returns the zone_3_0_D response, rethrowing any fault from the server.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Uses Nothing as userState; pick the other overload to correlate overlapping
            ' requests.
            Me.fensavo_get_statistics_stop_reason_zone_3_0_DAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Delegate field for zone_3_0_D, filled on first use so that every Async call of this
            ' operation shares one handler.
            If (Me.fensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted
            End If
            ' Position in the array determines which parameter each value is sent as: zone, then
            ' choice, then intervall.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_zone_3_0_D", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted(ByVal arg As Object)
            ' Raises zone_3_0_D Completed only if at least one handler has been added.
            If (Not (Me.fensavo_get_statistics_stop_reason_zone_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with its
                ' userState, and the event is still raised.
                RaiseEvent fensavo_get_statistics_stop_reason_zone_3_0_DCompleted(Me, New fensavo_get_statistics_stop_reason_zone_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_categor"& _
            "y_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_category_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' Sends category as the filter value with the same choice and intervall inputs as the
            ' department and zone queries.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_category_3_0_C", New Object() {company_id, company_key, category, choice, intervall})
            ' Converts the first response element to DataSet; Nothing in the reply becomes a
            ' Nothing return.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_category_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form for category_3_0_C; the optional callback receives the same IAsyncResult
            ' to hand to the End method.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_category_3_0_C", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_category_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors raised while the category_3_0_C request ran are thrown from here, not from
            ' the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' No-state overload for category_3_0_C.
            Me.fensavo_get_statistics_stop_reason_category_3_0_CAsync(company_id, company_key, category, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Cached delegate for category_3_0_C, assigned once and reused by later calls.
            If (Me.fensavo_get_statistics_stop_reason_category_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_category_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_category_3_0_COperationCompleted
            End If
            ' Returns at once; the result arrives only through the category_3_0_C Completed event.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_category_3_0_C", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_stop_reason_category_3_0_COperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_category_3_0_COperationCompleted(ByVal arg As Object)
            ' Runs when a category_3_0_C Async call ends, whether it succeeded, failed or was
            ' cancelled.
            If (Not (Me.fensavo_get_statistics_stop_reason_category_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is this proxy; UserState is whatever the caller passed to the
                ' six-argument Async overload.
                RaiseEvent fensavo_get_statistics_stop_reason_category_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_category_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_categor"& _
            "y_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_category_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
            ' D variant of the category query; same inputs as category_3_0_C but a different
            ' server operation.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_category_3_0_D", New Object() {company_id, company_key, category, choice, intervall})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_category_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts category_3_0_D without blocking; asyncState is kept only for the caller and
            ' is not sent to the server.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_category_3_0_D", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_category_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the category_3_0_D response array, waiting if the request has not finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Forwards to the overload that takes userState, passing Nothing.
            Me.fensavo_get_statistics_stop_reason_category_3_0_DAsync(company_id, company_key, category, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Per-operation delegate cache for category_3_0_D, so completions cannot reach another
            ' operation's event.
            If (Me.fensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted
            End If
            ' Sends category, choice and intervall in declaration order, matching the blocking
            ' form.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_category_3_0_D", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when category_3_0_D Completed has no handlers.
            If (Not (Me.fensavo_get_statistics_stop_reason_category_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the base-class result so that category_3_0_D subscribers get their
                ' own typed args.
                RaiseEvent fensavo_get_statistics_stop_reason_category_3_0_DCompleted(Me, New fensavo_get_statistics_stop_reason_category_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_start_an"& _
            "d_stop_date_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Selects a period with two Date values instead of the choice and intervall integers.
            ' The dates are sent as they are given, with no check that start_date precedes
            ' stop_date. Each value's Kind affects how its time zone is written in the XML.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' The DataSet covers whatever period the server derives from the two dates; this code
            ' does not inspect or trim it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the date-range query for one machine_id; the two Date values are
            ' copied into the request array at this point.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the date-range request and returns its raw response array, or throws the error
            ' it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' No-state overload; each call of it reports UserState as Nothing in its Completed
            ' event.
            Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Cached delegate for the machine date-range operation, created on its first Async
            ' call.
            If (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted
            End If
            ' Starts the machine date-range query asynchronously, keeping the same argument order
            ' as the blocking call.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub Onfensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted(ByVal arg As Object)
            ' Raises the date-range Completed event only when a handler is attached.
            If (Not (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the result, error, cancellation flag and state unchanged into the typed
                ' args for this operation.
                RaiseEvent fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_departmen"& _
            "t_start_and_stop_date_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Date-range query filtered by department instead of machine_id. It keeps the same
            ' positional order: company_id, company_key, department, start_date, stop_date.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C", New Object() {company_id, company_key, department, start_date, stop_date})
            ' Returns the first response element as a DataSet, or Nothing when the reply carries
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the department date-range request and returns the IAsyncResult needed by the
            ' matching End method.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C", New Object() {company_id, company_key, department, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the department date-range request completes, then returns its response
            ' array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' Passes Nothing as userState to the full overload.
            Me.fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CAsync(company_id, company_key, department, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Delegate field for the department date-range operation, filled on first use and
            ' reused afterwards.
            If (Me.fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted
            End If
            ' Starts the department date-range query; its completion is delivered through the
            ' cached delegate to this operation's handler.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_C", New Object() {company_id, company_key, department, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
