' Client-side proxy methods that call a SOAP web service to query shift starts, check a late
' start, record order starts and first pieces, search and validate parts, and look up order data.
' Most operations come as a blocking method, a Begin/End pair for the IAsyncResult pattern, two
' ...Async overloads for the event-based pattern, and a private handler that turns a finished call
' into a typed Completed event. Every request goes to the base SoapHttpClientProtocol as an
' operation name string plus an Object array of arguments. The base class serializes that array
' against the signature and SoapDocumentMethodAttribute of the blocking method with that name.
' Shared state is limited to lazily cached completion delegates and the events' hidden backing
' fields. Option Strict Off permits implicit narrowing, though every result here is converted
' explicitly with CType.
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
        ''' Completion handler given to InvokeAsync for fensavo_get_current_shift_start_by_machine;
        ''' it runs once per finished call and re-raises the outcome as that operation's typed
        ''' Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_current_shift_start_by_machineOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the hidden delegate Visual Basic creates for a
            ' declared event, and it is Nothing while no handler is attached. Testing it first
            ' skips the cast and the allocation of event args. When nobody listens, the result,
            ' including any error, is dropped silently.
            If (Not (Me.fensavo_get_current_shift_start_by_machineCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands back its outcome as a plain Object, so it is cast to
                ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState; any
                ' other type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged, so a failure or cancellation reaches
                ' the subscriber through Error and Cancelled rather than as an exception thrown on
                ' this thread.
                RaiseEvent fensavo_get_current_shift_start_by_machineCompleted(Me, New fensavo_get_current_shift_start_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction value, joined with &amp; only to fit the line. With
        ''' Literal use and Wrapped style, the request body is one element named after this method
        ''' in RequestNamespace, with one child per parameter named after the Visual Basic
        ''' parameter. Renaming the method or company_id, machine_id or shifts_back therefore
        ''' changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_historical_shift_start_by_mach"& _ 
            "ine", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_shift_start_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As String) As System.Data.DataSet
            ' Invoke sends the request and blocks until the response arrives. Array positions must
            ' follow this method's parameter order, because Invoke serializes them against this
            ' signature. A SOAP fault or transport error surfaces as an exception thrown here.
            ' shifts_back is sent as the given String, with no numeric check on this side.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_shift_start_by_machine", New Object() {company_id, company_key, machine_id, shifts_back})
            ' Element 0 holds the return value, since this operation has no ByRef parameters that
            ' would add further elements. CType only casts the deserialized object, so a response
            ' without a value yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult that must later go
        ''' to Endfensavo_get_historical_shift_start_by_machine. callback fires when the call ends,
        ''' and asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_historical_shift_start_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and argument order as the blocking method, because
            ' BeginInvoke finds its serialization details by that name.
            Return Me.BeginInvoke("fensavo_get_historical_shift_start_by_machine", New Object() {company_id, company_key, machine_id, shifts_back}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once with the IAsyncResult from the matching Begin method. It blocks if the request
        ''' is still running and rethrows any fault or transport error from the background call.
        ''' </summary>
        Public Function Endfensavo_get_historical_shift_start_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form, so switching between the two call styles gives
            ' identical results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; with that, overlapping calls cannot be told apart in the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_historical_shift_start_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As String)
            Me.fensavo_get_historical_shift_start_by_machineAsync(company_id, company_key, machine_id, shifts_back, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: it returns at once, and the DataSet arrives later through
        ''' fensavo_get_historical_shift_start_by_machineCompleted rather than as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_historical_shift_start_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later calls
            ' reuse it instead of allocating a new one each time.
            If (Me.fensavo_get_historical_shift_start_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_shift_start_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_historical_shift_start_by_machineOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so with a UI context the
            ' completion handler runs back on that thread. userState is what the Completed event
            ' reports and what CancelAsync uses to find this call.
            Me.InvokeAsync("fensavo_get_historical_shift_start_by_machine", New Object() {company_id, company_key, machine_id, shifts_back}, Me.fensavo_get_historical_shift_start_by_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the historical query. It only forwards, so any checking of the
        ''' returned DataSet or of Error belongs in the subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_historical_shift_start_by_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_shift_start_by_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the whole Object array, the same array whose element 0
                ' the blocking method returns.
                RaiseEvent fensavo_get_historical_shift_start_by_machineCompleted(Me, New fensavo_get_historical_shift_start_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SF_25 suffix is part of the operation name, so it appears verbatim in the SOAPAction
        ''' and in the wrapped request element; it cannot be renamed on this side alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_late_start_SF_25", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_late_start_SF_25(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String) As Boolean
            ' Sends three strings; p_order goes out exactly as supplied, with no trimming or
            ' format check here.
            Dim results() As Object = Me.Invoke("fensavo_check_late_start_SF_25", New Object() {company_id, company_key, p_order})
            ' The Boolean arrives boxed in element 0 and CType unboxes it. If that element is
            ' Nothing, Visual Basic converts it to False, which looks the same as a genuine False
            ' answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pair for the late-start check; the result is read only
        ''' through Endfensavo_check_late_start_SF_25.
        ''' </summary>
        Public Function Beginfensavo_check_late_start_SF_25(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_late_start_SF_25", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the background call ends, rethrows its error if there was one, then unboxes
        ''' the Boolean as the blocking method does.
        ''' </summary>
        Public Function Endfensavo_check_late_start_SF_25(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_check_late_start_SF_25Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String)
            Me.fensavo_check_late_start_SF_25Async(company_id, company_key, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the cached completion delegate, then starts a non-blocking call. Its
        ''' Boolean arrives through fensavo_check_late_start_SF_25Completed.
        ''' </summary>
        Public Overloads Sub fensavo_check_late_start_SF_25Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_check_late_start_SF_25OperationCompleted Is Nothing) Then
                Me.fensavo_check_late_start_SF_25OperationCompleted = AddressOf Me.Onfensavo_check_late_start_SF_25OperationCompleted
            End If
            Me.InvokeAsync("fensavo_check_late_start_SF_25", New Object() {company_id, company_key, p_order}, Me.fensavo_check_late_start_SF_25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context when the late-start check ends. Error and Cancelled travel
        ''' alongside the Boolean, so a subscriber can tell a failed call from a False answer.
        ''' </summary>
        Private Sub Onfensavo_check_late_start_SF_25OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_late_start_SF_25CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_late_start_SF_25Completed(Me, New fensavo_check_late_start_SF_25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the employee id comes before the card number. The wrapped request carries them as
        ''' child elements named strEmployee_id and strCard_no, after these parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_order_started_by", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_order_started_by(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee_id As String, ByVal strCard_no As String) As Boolean
            ' Four values in this method's parameter order: company id, key, employee id, then
            ' card number.
            Dim results() As Object = Me.Invoke("fensavo_set_order_started_by", New Object() {company_id, company_key, strEmployee_id, strCard_no})
            ' A normal return yields True or False from element 0; server faults come through as
            ' exceptions instead of a False value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the order-started call; pair it with
        ''' Endfensavo_set_order_started_by to get the Boolean or the rethrown error.
        ''' </summary>
        Public Function Beginfensavo_set_order_started_by(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee_id As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps strEmployee_id before strCard_no, matching the blocking method whose signature
            ' drives serialization.
            Return Me.BeginInvoke("fensavo_set_order_started_by", New Object() {company_id, company_key, strEmployee_id, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the background call if needed, then unboxes element 0 the same way as the
        ''' blocking method.
        ''' </summary>
        Public Function Endfensavo_set_order_started_by(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_set_order_started_byAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee_id As String, ByVal strCard_no As String)
            Me.fensavo_set_order_started_byAsync(company_id, company_key, strEmployee_id, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the outcome is delivered by fensavo_set_order_started_byCompleted. Two
        ''' overlapping calls with the same userState cannot be told apart there.
        ''' </summary>
        Public Overloads Sub fensavo_set_order_started_byAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee_id As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_set_order_started_byOperationCompleted Is Nothing) Then
                Me.fensavo_set_order_started_byOperationCompleted = AddressOf Me.Onfensavo_set_order_started_byOperationCompleted
            End If
            ' Same argument order as the blocking and Begin forms; changing it in one place but
            ' not the others would send values under the wrong element names.
            Me.InvokeAsync("fensavo_set_order_started_by", New Object() {company_id, company_key, strEmployee_id, strCard_no}, Me.fensavo_set_order_started_byOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Re-raises the order-started outcome only when a handler is attached, otherwise the
        ''' result is discarded.
        ''' </summary>
        Private Sub Onfensavo_set_order_started_byOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_order_started_byCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_order_started_byCompleted(Me, New fensavo_set_order_started_byCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only company_id and company_key, unlike fensavo_search_part_by_op_id_3_0, which
        ''' also sends machine_id. The tables and columns of the returned DataSet are whatever the
        ''' server response contains.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_search_part_by_op_id", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_part_by_op_id(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array matches this method's two parameters; adding a parameter here
            ' means updating the Begin and Async arrays as well.
            Dim results() As Object = Me.Invoke("fensavo_search_part_by_op_id", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the two-argument part search; the DataSet is read later through
        ''' Endfensavo_search_part_by_op_id.
        ''' </summary>
        Public Function Beginfensavo_search_part_by_op_id(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_part_by_op_id", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the background call, otherwise casts element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_search_part_by_op_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_by_op_idAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_search_part_by_op_idAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the search without blocking, reusing the lazily created completion delegate; the
        ''' DataSet comes back through fensavo_search_part_by_op_idCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_by_op_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_search_part_by_op_idOperationCompleted Is Nothing) Then
                Me.fensavo_search_part_by_op_idOperationCompleted = AddressOf Me.Onfensavo_search_part_by_op_idOperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_part_by_op_id", New Object() {company_id, company_key}, Me.fensavo_search_part_by_op_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished search to subscribers, passing Error and Cancelled along with the
        ''' results.
        ''' </summary>
        Private Sub Onfensavo_search_part_by_op_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_part_by_op_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_part_by_op_idCompleted(Me, New fensavo_search_part_by_op_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _3_0 suffix is part of the wire name, so this and fensavo_search_part_by_op_id reach
        ''' different server operations even though both return a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_search_part_by_op_id_3_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_part_by_op_id_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three arguments, with machine_id last, as in this signature.
            Dim results() As Object = Me.Invoke("fensavo_search_part_by_op_id_3_0", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine-specific search; pair it with
        ''' Endfensavo_search_part_by_op_id_3_0.
        ''' </summary>
        Public Function Beginfensavo_search_part_by_op_id_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_part_by_op_id_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same DataSet cast as the blocking method, applied after EndInvoke has rethrown any
        ''' background error.
        ''' </summary>
        Public Function Endfensavo_search_part_by_op_id_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_search_part_by_op_id_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_search_part_by_op_id_3_0Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate, then starts the machine-specific search without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_by_op_id_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_search_part_by_op_id_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_search_part_by_op_id_3_0OperationCompleted = AddressOf Me.Onfensavo_search_part_by_op_id_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_part_by_op_id_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_search_part_by_op_id_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_search_part_by_op_id_3_0Completed only if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_search_part_by_op_id_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_part_by_op_id_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_part_by_op_id_3_0Completed(Me, New fensavo_search_part_by_op_id_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another machine-scoped part search with the same three parameters as
        ''' fensavo_search_part_by_op_id_3_0, but a different operation name, so the server handles
        ''' it separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_search_part_belleren", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_part_belleren(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' company_id, company_key and machine_id are sent in this order and become child
            ' elements with those names.
            Dim results() As Object = Me.Invoke("fensavo_search_part_belleren", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine-scoped search; the DataSet is available only through
        ''' Endfensavo_search_part_belleren.
        ''' </summary>
        Public Function Beginfensavo_search_part_belleren(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_part_belleren", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call is still running, rethrows its error, and otherwise returns element 0
        ''' as a DataSet.
        ''' </summary>
        Public Function Endfensavo_search_part_belleren(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_search_part_bellerenAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_search_part_bellerenAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the DataSet arrives through fensavo_search_part_bellerenCompleted on
        ''' the context captured when this method was called.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_bellerenAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_search_part_bellerenOperationCompleted Is Nothing) Then
                Me.fensavo_search_part_bellerenOperationCompleted = AddressOf Me.Onfensavo_search_part_bellerenOperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_part_belleren", New Object() {company_id, company_key, machine_id}, Me.fensavo_search_part_bellerenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished search unchanged; a cancelled call still raises the event, with
        ''' Cancelled set.
        ''' </summary>
        Private Sub Onfensavo_search_part_bellerenOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_part_bellerenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_part_bellerenCompleted(Me, New fensavo_search_part_bellerenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _2 variant sends machine_id, while the unsuffixed operation below sends only
        ''' company_id and company_key. Neither passes a part number or description text, so any
        ''' narrowing of the rows happens on the server or in the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_search_part_by_part_no_or_descripti"& _ 
            "on_2", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_part_by_part_no_or_description_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The argument array mirrors the three-parameter signature used for serialization.
            Dim results() As Object = Me.Invoke("fensavo_search_part_by_part_no_or_description_2", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the _2 search; pair it with
        ''' Endfensavo_search_part_by_part_no_or_description_2.
        ''' </summary>
        Public Function Beginfensavo_search_part_by_part_no_or_description_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_part_by_part_no_or_description_2", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any background error, otherwise casts element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_search_part_by_part_no_or_description_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_search_part_by_part_no_or_description_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_search_part_by_part_no_or_description_2Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use, then starts the _2 search without blocking.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_by_part_no_or_description_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_search_part_by_part_no_or_description_2OperationCompleted Is Nothing) Then
                Me.fensavo_search_part_by_part_no_or_description_2OperationCompleted = AddressOf Me.Onfensavo_search_part_by_part_no_or_description_2OperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_part_by_part_no_or_description_2", New Object() {company_id, company_key, machine_id}, Me.fensavo_search_part_by_part_no_or_description_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_search_part_by_part_no_or_description_2Completed with the raw results,
        ''' error, cancel flag and userState.
        ''' </summary>
        Private Sub Onfensavo_search_part_by_part_no_or_description_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_part_by_part_no_or_description_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_part_by_part_no_or_description_2Completed(Me, New fensavo_search_part_by_part_no_or_description_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The unsuffixed operation takes only company_id and company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_search_part_by_part_no_or_descripti"& _ 
            "on", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_part_by_part_no_or_description(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array must stay aligned with the two parameters above.
            Dim results() As Object = Me.Invoke("fensavo_search_part_by_part_no_or_description", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; pair it with Endfensavo_search_part_by_part_no_or_description.
        ''' </summary>
        Public Function Beginfensavo_search_part_by_part_no_or_description(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_part_by_part_no_or_description", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 cast to DataSet after EndInvoke has rethrown any error.
        ''' </summary>
        Public Function Endfensavo_search_part_by_part_no_or_description(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_search_part_by_part_no_or_descriptionAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_search_part_by_part_no_or_descriptionAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the unsuffixed search; it reuses its own cached delegate, separate
        ''' from the _2 variant's.
        ''' </summary>
        Public Overloads Sub fensavo_search_part_by_part_no_or_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_search_part_by_part_no_or_descriptionOperationCompleted Is Nothing) Then
                Me.fensavo_search_part_by_part_no_or_descriptionOperationCompleted = AddressOf Me.Onfensavo_search_part_by_part_no_or_descriptionOperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_part_by_part_no_or_description", New Object() {company_id, company_key}, Me.fensavo_search_part_by_part_no_or_descriptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion only when a handler exists for
        ''' fensavo_search_part_by_part_no_or_descriptionCompleted.
        ''' </summary>
        Private Sub Onfensavo_search_part_by_part_no_or_descriptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_part_by_part_no_or_descriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_part_by_part_no_or_descriptionCompleted(Me, New fensavo_search_part_by_part_no_or_descriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' partNo becomes the third child element. The answer is a DataSet rather than a Boolean,
        ''' unlike the check and set operations in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_validate_part", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_validate_part(ByVal company_id As String, ByVal company_key As String, ByVal partNo As String) As System.Data.DataSet
            ' partNo is sent exactly as given; no trimming or case change happens on this side.
            Dim results() As Object = Me.Invoke("fensavo_validate_part", New Object() {company_id, company_key, partNo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the validation; pair it with Endfensavo_validate_part.
        ''' </summary>
        Public Function Beginfensavo_validate_part(ByVal company_id As String, ByVal company_key As String, ByVal partNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_validate_part", New Object() {company_id, company_key, partNo}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any background error, otherwise returns element 0 cast to DataSet, which is
        ''' Nothing if the response carried no value.
        ''' </summary>
        Public Function Endfensavo_validate_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_validate_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal partNo As String)
            Me.fensavo_validate_partAsync(company_id, company_key, partNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the validation without blocking; the DataSet arrives through
        ''' fensavo_validate_partCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_validate_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal partNo As String, ByVal userState As Object)
            If (Me.fensavo_validate_partOperationCompleted Is Nothing) Then
                Me.fensavo_validate_partOperationCompleted = AddressOf Me.Onfensavo_validate_partOperationCompleted
            End If
            Me.InvokeAsync("fensavo_validate_part", New Object() {company_id, company_key, partNo}, Me.fensavo_validate_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Re-raises the validation outcome for subscribers, including the error when the call
        ''' failed.
        ''' </summary>
        Private Sub Onfensavo_validate_partOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_validate_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_validate_partCompleted(Me, New fensavo_validate_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up order data by op_id, sent as a String, and returns the server's DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_info_by_op_id", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_info_by_op_id(ByVal company_id As String, ByVal company_key As String, ByVal op_id As String) As System.Data.DataSet
            ' Three arguments in signature order, with op_id last.
            Dim results() As Object = Me.Invoke("fensavo_get_order_info_by_op_id", New Object() {company_id, company_key, op_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the order lookup; pair it with Endfensavo_get_order_info_by_op_id.
        ''' </summary>
        Public Function Beginfensavo_get_order_info_by_op_id(ByVal company_id As String, ByVal company_key As String, ByVal op_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_info_by_op_id", New Object() {company_id, company_key, op_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup ends, then casts element 0 or rethrows the background error.
        ''' </summary>
        Public Function Endfensavo_get_order_info_by_op_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_info_by_op_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal op_id As String)
            Me.fensavo_get_order_info_by_op_idAsync(company_id, company_key, op_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate, then starts the lookup without blocking;
        ''' userState identifies this call in the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_info_by_op_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal op_id As String, ByVal userState As Object)
            If (Me.fensavo_get_order_info_by_op_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_info_by_op_idOperationCompleted = AddressOf Me.Onfensavo_get_order_info_by_op_idOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_order_info_by_op_id", New Object() {company_id, company_key, op_id}, Me.fensavo_get_order_info_by_op_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished order lookup only when someone has subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_order_info_by_op_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_info_by_op_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_info_by_op_idCompleted(Me, New fensavo_get_order_info_by_op_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call recording the first piece. Here the card number comes before the employee,
        ''' the reverse of fensavo_set_order_started_by. Both are strings, so mixing them up is not
        ''' caught by the compiler.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_employee_first_piece", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_employee_first_piece(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal employee As String) As Boolean
            ' card_no then employee follows this method's own parameter list, which is the order
            ' Invoke serializes against.
            Dim results() As Object = Me.Invoke("fensavo_set_employee_first_piece", New Object() {company_id, company_key, card_no, employee})
            ' Unboxes the Boolean from element 0; a missing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the first-piece call, with the same card_no then employee order as the
        ''' blocking method.
        ''' </summary>
        Public Function Beginfensavo_set_employee_first_piece(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_employee_first_piece", New Object() {company_id, company_key, card_no, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the background call ends, rethrows any error, and unboxes the Boolean.
        ''' </summary>
        Public Function Endfensavo_set_employee_first_piece(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that passes Nothing as userState, keeping the card_no then employee
        ''' order.
        ''' </summary>
        Public Overloads Sub fensavo_set_employee_first_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal employee As String)
            Me.fensavo_set_employee_first_pieceAsync(company_id, company_key, card_no, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the Boolean arrives later through a Completed event rather than as a
        ''' return value.
        ''' </summary>
        Public Overloads Sub fensavo_set_employee_first_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_set_employee_first_pieceOperationCompleted Is Nothing) Then
                Me.fensavo_set_employee_first_pieceOperationCompleted = AddressOf Me.Onfensavo_set_employee_first_pieceOperationCompleted
            End If
            ' Completion is routed through the cached delegate to
            ' Onfensavo_set_employee_first_pieceOperationCompleted, with the same argument order
            ' as the blocking form.
            Me.InvokeAsync("fensavo_set_employee_first_piece", New Object() {company_id, company_key, card_no, employee}, Me.fensavo_set_employee_first_pieceOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
