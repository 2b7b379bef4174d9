' Wraps the remote SOAP operations of a report web service as methods of a SoapHttpClientProtocol
' subclass: MTBF reports, machine earned-hour reports and tool lists. Most operations come in
' three calling styles, and all of them lead into the base class. A blocking call goes through
' Invoke, a Begin/End pair goes through BeginInvoke and EndInvoke, and a pair of Async overloads
' goes through InvokeAsync, finishing in a private On...OperationCompleted handler that raises a
' typed Completed event. Every style passes the operation name as a string plus an Object array of
' arguments in a fixed order, and reads the single return value from slot 0 of the result array.
' The event-based style keeps one callback delegate per operation in an instance field, created on
' its first use and reused afterwards.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Finishes a call started by the matching Begin method. EndInvoke blocks until the
        ''' response is in, rethrows any SOAP fault or transport error the call produced, and
        ''' returns the response values with the operation's return value first. Unlike the report
        ''' calls below, this result is read as a String, not a DataSet.
        ''' </summary>
        Public Function Endfensavo_report_MTBF_insert_15_2_15(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType on a Nothing slot yields Nothing, so a missing return value reaches the caller
            ' as Nothing rather than as an error.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the insert operation with no user state by forwarding every argument unchanged
        ''' plus Nothing. The Completed handler then sees Nothing in UserState and cannot tell
        ''' concurrent calls of this operation apart by that value.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBF_insert_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_MTBF_insert_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the insert operation without blocking. The outcome arrives later through the
        ''' Completed event, posted to the synchronization context that was current when this method
        ''' was called; in a Windows Forms app that is the UI thread.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBF_insert_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is built once and cached in an instance field. Repeated
            ' calls reuse the same SendOrPostCallback instead of allocating a new one per request.
            If (Me.fensavo_report_MTBF_insert_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_MTBF_insert_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_MTBF_insert_15_2_15OperationCompleted
            End If
            ' The base class looks up the method named by the string on this class and serializes
            ' the array against that method's parameters by position. Keep the order shown, with
            ' username last, or values are sent under the wrong element names. userState travels
            ' untouched to the Completed event and identifies this call if it is cancelled.
            Me.InvokeAsync("fensavo_report_MTBF_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, Me.fensavo_report_MTBF_insert_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether it ends with a response, an error or a
        ''' cancellation, and re-raises the outcome as this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_report_MTBF_insert_15_2_15OperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' outcome, including any error, is dropped without notice, and no args object is
            ' built.
            If (Not (Me.fensavo_report_MTBF_insert_15_2_15CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion data over as a plain Object, so it is cast back
                ' to InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed on to the typed args, so a handler should check Error
                ' and Cancelled before it uses the result.
                RaiseEvent fensavo_report_MTBF_insert_15_2_15Completed(Me, New fensavo_report_MTBF_insert_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element in the service namespace
        ''' holding one child element per parameter, named after these parameters. The action string
        ''' goes into the SOAPAction header. The Begin and Async variants below carry no attribute
        ''' and depend on this method through its name string, so renaming or removing this method
        ''' breaks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_MTBF", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_MTBF(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives, and a fault returned by the
            ' server surfaces from Invoke as a SoapException. The two Date arguments are
            ' serialized as XML dateTime values, and choice is sent as an integer element.
            Dim results() As Object = Me.Invoke("fensavo_report_MTBF", New Object() {company_id, company_key, username, choice, department, start_date, stop_date})
            ' Slot 0 holds the returned DataSet. A value of another type throws
            ' InvalidCastException here, and an absent value gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns the IAsyncResult that the matching
        ''' End method needs. The callback, if one is given, runs when the response is in, and
        ''' asyncState comes back through the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_report_MTBF(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the blocking call's array slot for slot, since both
            ' are serialized against the same method's parameters.
            Return Me.BeginInvoke("fensavo_report_MTBF", New Object() {company_id, company_key, username, choice, department, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each IAsyncResult from the Begin method. Errors from the request are
        ''' only thrown here, so skipping this call hides them.
        ''' </summary>
        Public Function Endfensavo_report_MTBF(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call: a wrong type throws, and a missing value gives
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBFAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_MTBFAsync(company_id, company_key, username, choice, department, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the MTBF report. choice, department and the two dates take the same
        ''' positions as in the blocking call, after the company pair and username.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBFAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Same lazy caching as the other operations: one delegate for each operation on each
            ' client instance.
            If (Me.fensavo_report_MTBFOperationCompleted Is Nothing) Then
                Me.fensavo_report_MTBFOperationCompleted = AddressOf Me.Onfensavo_report_MTBFOperationCompleted
            End If
            ' Returns at once. The DataSet, or the error, reaches callers only through the
            ' Completed event raised by the handler below.
            Me.InvokeAsync("fensavo_report_MTBF", New Object() {company_id, company_key, username, choice, department, start_date, stop_date}, Me.fensavo_report_MTBFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the MTBF report. It follows the same path as the insert handler,
        ''' so it raises nothing when no one has subscribed.
        ''' </summary>
        Private Sub Onfensavo_report_MTBFOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_MTBFCompletedEvent) Is Nothing) Then
                ' The cast cannot be skipped, because Results and Error are only reachable through
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the client as sender, which lets one handler serve several
                ' client instances.
                RaiseEvent fensavo_report_MTBFCompleted(Me, New fensavo_report_MTBFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only three values are sent, the two company values and the username, and no dates or
        ''' filters go with this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_MTBF_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_MTBF_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' The array holds exactly the three parameters in declaration order; adding a filter
            ' means changing this method, its attribute target and all variants together.
            Dim results() As Object = Me.Invoke("fensavo_report_MTBF_2_6_I", New Object() {company_id, company_key, username})
            ' Slot 0 is cast to DataSet like the other report calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the three-argument report. The returned IAsyncResult must be handed to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_report_MTBF_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_MTBF_2_6_I", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the Begin method is done, and rethrows any error
        ''' from it.
        ''' </summary>
        Public Function Endfensavo_report_MTBF_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBF_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_report_MTBF_2_6_IAsync(company_id, company_key, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the three-argument report, using the same argument order as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub fensavo_report_MTBF_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Caches the completion delegate on first use so later calls share it.
            If (Me.fensavo_report_MTBF_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_MTBF_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_MTBF_2_6_IOperationCompleted
            End If
            ' The operation name string must equal the blocking method's name exactly, since the
            ' base class finds the SOAP metadata through it.
            Me.InvokeAsync("fensavo_report_MTBF_2_6_I", New Object() {company_id, company_key, username}, Me.fensavo_report_MTBF_2_6_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion data into this operation's Completed event, or does nothing
        ''' when the event has no handlers.
        ''' </summary>
        Private Sub Onfensavo_report_MTBF_2_6_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_MTBF_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged next to Results.
                RaiseEvent fensavo_report_MTBF_2_6_ICompleted(Me, New fensavo_report_MTBF_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Range filters go as from/to pairs of strings, and the start and stop dates are strings
        ''' too. Their format is whatever the caller supplies, because nothing here validates or
        ''' converts them before they are written into the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_earned_hour_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_earned_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Fifteen arguments, with username third. The insert operation's Async methods put
            ' username last, so argument arrays for these two operations are not interchangeable
            ' even though the fields overlap.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_earned_hour_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date})
            ' The DataSet comes from slot 0, and a non-DataSet value throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the earned-hour request with string dates. callback and asyncState are not
        ''' part of the SOAP message and only steer completion.
        ''' </summary>
        Public Function Beginfensavo_report_machine_earned_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same fifteen-slot order as the blocking call.
            Return Me.BeginInvoke("fensavo_report_machine_earned_hour_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the response of the Begin call. The IAsyncResult must come from this client, or
        ''' EndInvoke rejects it.
        ''' </summary>
        Public Function Endfensavo_report_machine_earned_hour_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no user state, which forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_earned_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_machine_earned_hour_15_2_15Async(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the earned-hour request with string dates.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_earned_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The delegate is created only once per client instance.
            If (Me.fensavo_report_machine_earned_hour_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_earned_hour_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_machine_earned_hour_15_2_15OperationCompleted
            End If
            ' Keep the argument order in step with the blocking call; a swapped from/to pair is
            ' not detected here and would simply filter differently on the server.
            Me.InvokeAsync("fensavo_report_machine_earned_hour_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_earned_hour_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises the typed event only when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_report_machine_earned_hour_15_2_15OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_machine_earned_hour_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args get the raw Results array together with the error and
                ' cancellation flags.
                RaiseEvent fensavo_report_machine_earned_hour_15_2_15Completed(Me, New fensavo_report_machine_earned_hour_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same fifteen parameters in the same order as the previous operation, except that start
        ''' and stop dates are typed Date. The XmlSerializer therefore writes them as dateTime
        ''' values instead of passing caller text through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_earned_hour_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_earned_hour_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Blocking request. A server fault surfaces as a SoapException, and a network failure
            ' surfaces as the exception thrown by the underlying web request.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_earned_hour_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date})
            ' The reply is read from slot 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the Date-typed earned-hour report. The matching End method must be
        ''' called with the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_report_machine_earned_hour_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_earned_hour_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Begin call and returns its DataSet, rethrowing any error from the request.
        ''' </summary>
        Public Function Endfensavo_report_machine_earned_hour_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_earned_hour_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_machine_earned_hour_3_0_BAsync(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the Date-typed earned-hour report.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_earned_hour_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Lazily caches the completion delegate, which InvokeAsync invokes through the
            ' captured context.
            If (Me.fensavo_report_machine_earned_hour_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_earned_hour_3_0_BOperationCompleted = AddressOf Me.Onfensavo_report_machine_earned_hour_3_0_BOperationCompleted
            End If
            ' The array mirrors the blocking call so the same parameter metadata serializes it.
            Me.InvokeAsync("fensavo_report_machine_earned_hour_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_earned_hour_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event for this operation when it has subscribers.
        ''' </summary>
        Private Sub Onfensavo_report_machine_earned_hour_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_machine_earned_hour_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_machine_earned_hour_3_0_BCompleted(Me, New fensavo_report_machine_earned_hour_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tool list: tool id and tool type filters are from/to string pairs, marginal_to_interval
        ''' is sent as an integer, and the service date range is typed Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date) As System.Data.DataSet
            ' Nine arguments in declaration order, with the integer before the two dates.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to})
            ' Returns slot 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the tool list request. Pass its IAsyncResult to the matching End method
        ''' once.
        ''' </summary>
        Public Function Beginfensavo_report_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_tool_list", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the tool list request is done and rethrows its error, if there is one.
        ''' </summary>
        Public Function Endfensavo_report_tool_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date)
            Me.fensavo_report_tool_listAsync(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the tool list request.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal userState As Object)
            ' Caches the delegate once per client instance.
            If (Me.fensavo_report_tool_listOperationCompleted Is Nothing) Then
                Me.fensavo_report_tool_listOperationCompleted = AddressOf Me.Onfensavo_report_tool_listOperationCompleted
            End If
            ' The name string chooses both the server operation and the local metadata used to
            ' serialize the array.
            Me.InvokeAsync("fensavo_report_tool_list", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to}, Me.fensavo_report_tool_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises the tool list Completed event when it has handlers.
        ''' </summary>
        Private Sub Onfensavo_report_tool_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_tool_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before they read the list.
                RaiseEvent fensavo_report_tool_listCompleted(Me, New fensavo_report_tool_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same nine arguments in the same order as the plain tool list. Only the operation name
        ''' and action differ, so the name string alone decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date) As System.Data.DataSet
            ' Shares its array layout with the plain tool list; keep the two in step if parameters
            ' change.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list_3_0_D", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to})
            ' Slot 0 is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; its result is collected through the matching End method.
        ''' </summary>
        Public Function Beginfensavo_report_tool_list_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_tool_list_3_0_D", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the Begin call, or rethrows the error raised by the request.
        ''' </summary>
        Public Function Endfensavo_report_tool_list_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_list_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date)
            Me.fensavo_report_tool_list_3_0_DAsync(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of this tool list operation.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_list_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal userState As Object)
            ' One delegate per operation, created on first use.
            If (Me.fensavo_report_tool_list_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_report_tool_list_3_0_DOperationCompleted = AddressOf Me.Onfensavo_report_tool_list_3_0_DOperationCompleted
            End If
            ' The argument order matches the blocking method's parameter list.
            Me.InvokeAsync("fensavo_report_tool_list_3_0_D", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, service_date_from, service_date_to}, Me.fensavo_report_tool_list_3_0_DOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's typed Completed event when anyone is subscribed.
        ''' </summary>
        Private Sub Onfensavo_report_tool_list_3_0_DOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_tool_list_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_tool_list_3_0_DCompleted(Me, New fensavo_report_tool_list_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds include_service_interval as a Boolean placed between marginal_to_interval and the
        ''' date pair. The arrays below must keep it in that slot, because the date parameters
        ''' follow it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list_3_0_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As Date, ByVal service_date_to As Date) As System.Data.DataSet
            ' Ten arguments; the Boolean is serialized as an XML boolean element.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list_3_0_G", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to})
            ' Returns the DataSet from slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the ten-argument tool list.
        ''' </summary>
        Public Function Beginfensavo_report_tool_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_tool_list_3_0_G", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and rethrows any error raised by the request.
        ''' </summary>
        Public Function Endfensavo_report_tool_list_3_0_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As Date, ByVal service_date_to As Date)
            Me.fensavo_report_tool_list_3_0_GAsync(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start of the ten-argument tool list.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As Date, ByVal service_date_to As Date, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate.
            If (Me.fensavo_report_tool_list_3_0_GOperationCompleted Is Nothing) Then
                Me.fensavo_report_tool_list_3_0_GOperationCompleted = AddressOf Me.Onfensavo_report_tool_list_3_0_GOperationCompleted
            End If
            ' Same ten-slot order as the blocking call, with the Boolean in the eighth slot.
            Me.InvokeAsync("fensavo_report_tool_list_3_0_G", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to}, Me.fensavo_report_tool_list_3_0_GOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event for this operation when handlers are attached.
        ''' </summary>
        Private Sub Onfensavo_report_tool_list_3_0_GOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_tool_list_3_0_GCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, Error, Cancelled and UserState as InvokeAsync
                ' reported them.
                RaiseEvent fensavo_report_tool_list_3_0_GCompleted(Me, New fensavo_report_tool_list_3_0_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same ten arguments and order as the previous tool list, except that the service dates
        ''' are strings sent without any conversion, so their format is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_tool_list_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_tool_list_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String) As System.Data.DataSet
            ' The Integer and Boolean are serialized from their types, while the two date strings
            ' go out as given.
            Dim results() As Object = Me.Invoke("fensavo_report_tool_list_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to})
            ' Slot 0 is cast to DataSet, so a wrong type throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the string-dated tool list; the returned IAsyncResult goes to the matching
        ''' End method.
        ''' </summary>
        Public Function Beginfensavo_report_tool_list_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_tool_list_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Begin call and rethrows any error it raised.
        ''' </summary>
        Public Function Endfensavo_report_tool_list_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Event-style convenience overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_tool_list_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String)
            ' Forwards all ten arguments unchanged to the overload that takes userState.
            Me.fensavo_report_tool_list_15_2_15Async(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to, Nothing)
        End Sub
        
    End Class
    
End Namespace
