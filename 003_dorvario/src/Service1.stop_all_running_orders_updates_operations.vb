' Sends named SOAP operations to a remote service, with company_id and company_key as the first
' two arguments of every request, and returns the first result element as a String from each shown
' synchronous and End method. Most operations come in three forms that all go through the
' SoapHttpClientProtocol base: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async form through InvokeAsync. The Async form
' stores a callback delegate in a per-operation field on first use. When the request finishes,
' that callback unpacks InvokeCompletedEventArgs and raises the matching Completed event only if a
' handler is attached. The operation name string passed to the base class must equal the name of
' the method that carries the SoapDocumentMethodAttribute, because the base looks that method up
' by name to build the request.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_to_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
        ' The callback delegate is created only on the first Async call and kept in the field, so
        ' every later call hands InvokeAsync the same instance instead of allocating a new one.
        ' InvokeAsync posts this callback back through the synchronization context captured when
        ' the call started, so in a UI application the Completed event runs on the thread that
        ' made the call.
        If (Me.fensavo_update_machine_to_stop_timeOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_to_stop_timeOperationCompleted = AddressOf Me.Onfensavo_update_machine_to_stop_timeOperationCompleted
        End If
        ' The argument array follows the method's parameter order, and the two Date values are
        ' serialized by the XML serializer as dateTime elements. userState comes back unchanged as
        ' UserState in the completion arguments. It is the only way a handler can tell apart
        ' several overlapping calls to this operation. A non-null userState must differ from that
        ' of any call on this proxy that is still pending.
        Me.InvokeAsync("fensavo_update_machine_to_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_update_machine_to_stop_timeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' arg is typed Object because the stored delegate has the SendOrPostCallback shape. The object
    ''' that InvokeAsync passes in is its InvokeCompletedEventArgs for the finished request.
    ''' </summary>
    Private Sub Onfensavo_update_machine_to_stop_timeOperationCompleted(ByVal arg As Object)
        ' The test parses as Not (event Is Nothing), because Is binds tighter than Not. The field
        ' read here is the hidden backing delegate that VB creates for the
        ' fensavo_update_machine_to_stop_timeCompleted event. When no handler is attached, the
        ' result, any error and the cancel flag of the call are dropped here and never surface.
        If (Not (Me.fensavo_update_machine_to_stop_timeCompletedEvent) Is Nothing) Then
            ' CType throws InvalidCastException if anything other than InvokeCompletedEventArgs
            ' arrives. In this code the method is reached only through the delegate that the Async
            ' overload registers with InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed request
            ' reaches the handler as a non-null Error rather than as a thrown exception.
            RaiseEvent fensavo_update_machine_to_stop_timeCompleted(Me, New fensavo_update_machine_to_stop_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pallet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Invoke blocks the calling thread until the response has been parsed. A SOAP fault
        ' returned by the service is thrown here as a SoapException, and transport failures
        ' surface as WebException. The request element and SOAPAction come from the attribute on
        ' this method, which the base finds through the name string.
        Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag", New Object() {company_id, company_key, machine_id})
        ' With the wrapped parameter style the results array holds the return value first,
        ' followed by any ByRef values; these methods have no ByRef parameters, so index 0 is the
        ' only element. If the response has no return element, the value is Nothing and CType
        ' passes Nothing through instead of failing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult must be passed to Endfensavo_update_pallet_flag to collect the
        ' result. The callback runs on a worker thread, not in the caller's context, unlike the
        ' completion event raised by the Async variant.
        Return Me.BeginInvoke("fensavo_update_pallet_flag", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_pallet_flag(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the request is still in flight, then returns the parsed results or
        ' rethrows the exception the request ended with. It must receive the IAsyncResult from
        ' Beginfensavo_update_pallet_flag on this same proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked exactly like the synchronous form, so both paths yield the same string for the
        ' same response.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' The short overload forwards with a Nothing userState, so a handler gets no token to tell
        ' concurrent calls apart.
        Me.fensavo_update_pallet_flagAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' This follows the same lazy delegate setup as the machine-stop call above; each operation
        ' keeps its own field so completions are routed to the right event.
        If (Me.fensavo_update_pallet_flagOperationCompleted Is Nothing) Then
            Me.fensavo_update_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_update_pallet_flagOperationCompleted
        End If
        ' The array order must match the parameters of fensavo_update_pallet_flag, because that
        ' order becomes the element order of the request.
        Me.InvokeAsync("fensavo_update_pallet_flag", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_pallet_flagOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context once fensavo_update_pallet_flag finishes and only wraps the
    ''' outcome for fensavo_update_pallet_flagCompleted.
    ''' </summary>
    Private Sub Onfensavo_update_pallet_flagOperationCompleted(ByVal arg As Object)
        ' The backing delegate is read once for the test, so if no subscriber is present the
        ' completion, including any error, is discarded.
        If (Not (Me.fensavo_update_pallet_flagCompletedEvent) Is Nothing) Then
            ' The cast depends on InvokeAsync supplying InvokeCompletedEventArgs as the callback
            ' argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The response string is not read here; it stays inside Results for the event argument
            ' object to expose.
            RaiseEvent fensavo_update_pallet_flagCompleted(Me, New fensavo_update_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pallet_flag_2_5_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_pallet_flag_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_flag_qty As Double) As String
        ' pallet_flag_qty travels as an xsd:double. For example, 2.5 is written as the text 2.5
        ' whatever the client's regional settings, because the XML serializer uses invariant
        ' formatting.
        Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag_2_5_B", New Object() {company_id, company_key, machine_id, pallet_flag_qty})
        ' A missing return element gives Nothing, so callers must allow for a Nothing string as
        ' well as any text the service returns.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_pallet_flag_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_flag_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No network work waits on the caller here. The request runs in the background, and
        ' callback, if not Nothing, receives the IAsyncResult when it completes.
        Return Me.BeginInvoke("fensavo_update_pallet_flag_2_5_B", New Object() {company_id, company_key, machine_id, pallet_flag_qty}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_pallet_flag_2_5_B(ByVal asyncResult As System.IAsyncResult) As String
        ' Calling this before completion blocks until the response arrives. Errors raised while
        ' the request ran are thrown here, not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pallet_flag_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_flag_qty As Double)
        ' Forwards with Nothing as userState. Use the five-argument overload when several of these
        ' calls may overlap.
        Me.fensavo_update_pallet_flag_2_5_BAsync(company_id, company_key, machine_id, pallet_flag_qty, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_pallet_flag_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_flag_qty As Double, ByVal userState As Object)
        ' The delegate field is checked and filled on each Async call, so the first call to this
        ' overload determines the instance used from then on.
        If (Me.fensavo_update_pallet_flag_2_5_BOperationCompleted Is Nothing) Then
            Me.fensavo_update_pallet_flag_2_5_BOperationCompleted = AddressOf Me.Onfensavo_update_pallet_flag_2_5_BOperationCompleted
        End If
        ' pallet_flag_qty is boxed into the Object array as a Double, so the serializer writes it
        ' with its declared xsd:double type.
        Me.InvokeAsync("fensavo_update_pallet_flag_2_5_B", New Object() {company_id, company_key, machine_id, pallet_flag_qty}, Me.fensavo_update_pallet_flag_2_5_BOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the pallet-flag quantity variant; it does nothing unless
    ''' fensavo_update_pallet_flag_2_5_BCompleted has a subscriber.
    ''' </summary>
    Private Sub Onfensavo_update_pallet_flag_2_5_BOperationCompleted(ByVal arg As Object)
        ' Same precedence as the earlier handlers: Is is evaluated first and Not negates it, so
        ' the body runs only when a handler exists.
        If (Not (Me.fensavo_update_pallet_flag_2_5_BCompletedEvent) Is Nothing) Then
            ' InvokeAsync always supplies this type for the callback argument in the pattern used
            ' here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error are passed as reported by the base class. Subscribers should
            ' check them before using the result.
            RaiseEvent fensavo_update_pallet_flag_2_5_BCompleted(Me, New fensavo_update_pallet_flag_2_5_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_prepare_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_prepare_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String) As String
        ' prepare_status is sent as free text. The client applies no validation, so an empty
        ' string or Nothing is serialized and left for the service to judge.
        Dim results() As Object = Me.Invoke("fensavo_update_prepare_status", New Object() {company_id, company_key, machine_id, prepare_status})
        ' The result is returned without interpretation; any meaning of the string is decided by
        ' the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_prepare_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once with an IAsyncResult. Dropping it without calling
        ' Endfensavo_update_prepare_status loses both the result and any error.
        Return Me.BeginInvoke("fensavo_update_prepare_status", New Object() {company_id, company_key, machine_id, prepare_status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_prepare_status(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke works for a call started by Beginfensavo_update_prepare_status. An
        ' IAsyncResult from another proxy instance is rejected by the base class.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the synchronous form: element 0 holds the returned string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_prepare_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String)
        ' Convenience overload that passes Nothing for userState to the five-argument form.
        Me.fensavo_update_prepare_statusAsync(company_id, company_key, machine_id, prepare_status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_prepare_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal userState As Object)
        ' The field is shared by all Async calls to this operation on this proxy, while each call
        ' keeps its own userState.
        If (Me.fensavo_update_prepare_statusOperationCompleted Is Nothing) Then
            Me.fensavo_update_prepare_statusOperationCompleted = AddressOf Me.Onfensavo_update_prepare_statusOperationCompleted
        End If
        ' The argument order here matches fensavo_update_prepare_status, whose attribute defines
        ' the request shape for this name.
        Me.InvokeAsync("fensavo_update_prepare_status", New Object() {company_id, company_key, machine_id, prepare_status}, Me.fensavo_update_prepare_statusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base completion for fensavo_update_prepare_status into the operation's typed
    ''' Completed event.
    ''' </summary>
    Private Sub Onfensavo_update_prepare_statusOperationCompleted(ByVal arg As Object)
        ' With no subscriber nothing is raised, so a fault returned for this call goes unnoticed.
        If (Not (Me.fensavo_update_prepare_statusCompletedEvent) Is Nothing) Then
            ' The cast succeeds for the callback argument that InvokeAsync supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed argument class receives the raw Results array, from which the string
            ' result is later taken.
            RaiseEvent fensavo_update_prepare_statusCompleted(Me, New fensavo_update_prepare_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_prepare_status_16_1_98", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_prepare_status_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal caller_name As String) As String
        ' caller_name is the fifth element and must stay after prepare_status, matching the
        ' method's parameter order. This operation name differs from
        ' fensavo_update_prepare_status, so the two are separate requests even though they share
        ' four arguments.
        Dim results() As Object = Me.Invoke("fensavo_update_prepare_status_16_1_98", New Object() {company_id, company_key, machine_id, prepare_status, caller_name})
        ' A fault or error from the service is thrown by Invoke before this line, so reaching it
        ' means the call itself succeeded.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_prepare_status_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal caller_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The five-element array must match fensavo_update_prepare_status_16_1_98, since the base
        ' builds the request from that method's signature.
        Return Me.BeginInvoke("fensavo_update_prepare_status_16_1_98", New Object() {company_id, company_key, machine_id, prepare_status, caller_name}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_prepare_status_16_1_98(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the Begin call completes, then either returns its results or throws its
        ' exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the return value; the method has no ByRef parameters that would add elements.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_prepare_status_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal caller_name As String)
        ' Forwards with a Nothing userState. Overlapping calls then cannot be told apart in the
        ' Completed handler.
        Me.fensavo_update_prepare_status_16_1_98Async(company_id, company_key, machine_id, prepare_status, caller_name, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_prepare_status_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal prepare_status As String, ByVal caller_name As String, ByVal userState As Object)
        ' Delegate setup mirrors the other operations but uses its own field, so this name's
        ' completions never reach another event.
        If (Me.fensavo_update_prepare_status_16_1_98OperationCompleted Is Nothing) Then
            Me.fensavo_update_prepare_status_16_1_98OperationCompleted = AddressOf Me.Onfensavo_update_prepare_status_16_1_98OperationCompleted
        End If
        ' caller_name stays fifth here as in the synchronous call. Swapping it with prepare_status
        ' would send each value under the other element name, with no compile error because both
        ' are Strings.
        Me.InvokeAsync("fensavo_update_prepare_status_16_1_98", New Object() {company_id, company_key, machine_id, prepare_status, caller_name}, Me.fensavo_update_prepare_status_16_1_98OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises fensavo_update_prepare_status_16_1_98Completed with the outcome of the Async call.
    ''' </summary>
    Private Sub Onfensavo_update_prepare_status_16_1_98OperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is Nothing until a handler is added, and in that case the
        ' outcome is dropped.
        If (Not (Me.fensavo_update_prepare_status_16_1_98CompletedEvent) Is Nothing) Then
            ' The base class delivers InvokeCompletedEventArgs as the callback argument, which
            ' makes this cast valid.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are passed on, including the Cancelled flag set when the
            ' base class cancels the call.
            RaiseEvent fensavo_update_prepare_status_16_1_98Completed(Me, New fensavo_update_prepare_status_16_1_98CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_all_running_orders_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_all_running_orders_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String) As String
        ' end_time is a String, not a Date, so it is sent exactly as the caller formats it. Any
        ' date format expected by the service must be produced by the caller. who, app and status
        ' are also plain text, sent in this fixed order.
        Dim results() As Object = Me.Invoke("fensavo_stop_all_running_orders_3_0_C", New Object() {company_id, company_key, machine_id, end_time, who, app, status})
        ' The string returned by the service is passed back unchanged; this method reads no status
        ' from it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_all_running_orders_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Seven arguments in the same order as the synchronous form, because the base builds the
        ' request from that method's parameter list.
        Return Me.BeginInvoke("fensavo_stop_all_running_orders_3_0_C", New Object() {company_id, company_key, machine_id, end_time, who, app, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_all_running_orders_3_0_C(ByVal asyncResult As System.IAsyncResult) As String
        ' Must be called once with the IAsyncResult returned by
        ' Beginfensavo_stop_all_running_orders_3_0_C to finish the call and surface any exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the returned string; a missing value comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String)
        ' Convenience form that forwards all seven values with Nothing as userState.
        Me.fensavo_stop_all_running_orders_3_0_CAsync(company_id, company_key, machine_id, end_time, who, app, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal userState As Object)
        ' The first Async call creates the delegate for this operation, and later calls reuse it.
        If (Me.fensavo_stop_all_running_orders_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_stop_all_running_orders_3_0_COperationCompleted = AddressOf Me.Onfensavo_stop_all_running_orders_3_0_COperationCompleted
        End If
        ' InvokeAsync starts the request and returns at once; the outcome arrives only through the
        ' Completed event.
        Me.InvokeAsync("fensavo_stop_all_running_orders_3_0_C", New Object() {company_id, company_key, machine_id, end_time, who, app, status}, Me.fensavo_stop_all_running_orders_3_0_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the finished 3_0_C call into its Completed event for subscribers.
    ''' </summary>
    Private Sub Onfensavo_stop_all_running_orders_3_0_COperationCompleted(ByVal arg As Object)
        ' Skips everything, including error reporting, when no handler is attached to
        ' fensavo_stop_all_running_orders_3_0_CCompleted.
        If (Not (Me.fensavo_stop_all_running_orders_3_0_CCompletedEvent) Is Nothing) Then
            ' The cast matches the argument type that InvokeAsync passes to its callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error stays inside the event arguments instead of being thrown, so an unchecked
            ' handler can miss a failed stop request.
            RaiseEvent fensavo_stop_all_running_orders_3_0_CCompleted(Me, New fensavo_stop_all_running_orders_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_all_running_orders_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_all_running_orders_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String) As String
        ' This takes the same parameters as fensavo_stop_all_running_orders_3_0_C but names a
        ' different operation. Swapping the name string would send the request to the other
        ' operation without any compile error.
        Dim results() As Object = Me.Invoke("fensavo_stop_all_running_orders_3_0_S", New Object() {company_id, company_key, machine_id, end_time, who, app, status})
        ' Returns the service's string; whether the stop succeeded can only be read from that text
        ' or from an exception thrown by Invoke.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_all_running_orders_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven-argument order as fensavo_stop_all_running_orders_3_0_S, the method whose
        ' attribute shapes this request.
        Return Me.BeginInvoke("fensavo_stop_all_running_orders_3_0_S", New Object() {company_id, company_key, machine_id, end_time, who, app, status}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_all_running_orders_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        ' The IAsyncResult must come from Beginfensavo_stop_all_running_orders_3_0_S. Passing one
        ' from the 3_0_C Begin method pairs the wrong operations.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is returned as the operation's String result.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String)
        ' Forwards with Nothing userState to the overload that does the work.
        Me.fensavo_stop_all_running_orders_3_0_SAsync(company_id, company_key, machine_id, end_time, who, app, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal userState As Object)
        ' The delegate field is separate from the 3_0_C one, so completions of the two operations
        ' raise different events.
        If (Me.fensavo_stop_all_running_orders_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_stop_all_running_orders_3_0_SOperationCompleted = AddressOf Me.Onfensavo_stop_all_running_orders_3_0_SOperationCompleted
        End If
        ' Only the operation name separates this request from the 3_0_C Async call with identical
        ' arguments.
        Me.InvokeAsync("fensavo_stop_all_running_orders_3_0_S", New Object() {company_id, company_key, machine_id, end_time, who, app, status}, Me.fensavo_stop_all_running_orders_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the 3_0_S Completed event after the background request ends.
    ''' </summary>
    Private Sub Onfensavo_stop_all_running_orders_3_0_SOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result and any error of this call are not reported anywhere.
        If (Not (Me.fensavo_stop_all_running_orders_3_0_SCompletedEvent) Is Nothing) Then
            ' InvokeAsync provides InvokeCompletedEventArgs as the argument, so the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array passes unchanged into the typed argument class for the 3_0_S
            ' event.
            RaiseEvent fensavo_stop_all_running_orders_3_0_SCompleted(Me, New fensavo_stop_all_running_orders_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_all_running_orders_20_0_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_all_running_orders_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal bolCancel_rem_qty As Boolean) As String
        ' bolCancel_rem_qty is added as the eighth element and is serialized as xsd:boolean,
        ' written as true or false. The first seven elements keep the same order as the 3_0 stop
        ' operations.
        Dim results() As Object = Me.Invoke("fensavo_stop_all_running_orders_20_0_23", New Object() {company_id, company_key, machine_id, end_time, who, app, status, bolCancel_rem_qty})
        ' As with the other stop operations, the outcome is only the returned string or an
        ' exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_stop_all_running_orders_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal bolCancel_rem_qty As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Eight arguments followed by callback and asyncState. asyncState comes back as AsyncState
        ' on the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_stop_all_running_orders_20_0_23", New Object() {company_id, company_key, machine_id, end_time, who, app, status, bolCancel_rem_qty}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_stop_all_running_orders_20_0_23(ByVal asyncResult As System.IAsyncResult) As String
        ' Finishes the Begin call, blocking if it is not yet done, and rethrows any error it ended
        ' with.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single result element is cast to String; Nothing passes through unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal bolCancel_rem_qty As Boolean)
        ' Passes Nothing as userState, so the completion carries no caller token.
        Me.fensavo_stop_all_running_orders_20_0_23Async(company_id, company_key, machine_id, end_time, who, app, status, bolCancel_rem_qty, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_stop_all_running_orders_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal end_time As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal bolCancel_rem_qty As Boolean, ByVal userState As Object)
        ' The delegate is created only once per proxy for this operation and reused for every
        ' later Async call.
        If (Me.fensavo_stop_all_running_orders_20_0_23OperationCompleted Is Nothing) Then
            Me.fensavo_stop_all_running_orders_20_0_23OperationCompleted = AddressOf Me.Onfensavo_stop_all_running_orders_20_0_23OperationCompleted
        End If
        ' The Boolean is boxed into the array and keeps its type for serialization.
        Me.InvokeAsync("fensavo_stop_all_running_orders_20_0_23", New Object() {company_id, company_key, machine_id, end_time, who, app, status, bolCancel_rem_qty}, Me.fensavo_stop_all_running_orders_20_0_23OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the finished 20_0_23 request to its Completed event.
    ''' </summary>
    Private Sub Onfensavo_stop_all_running_orders_20_0_23OperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached, even if the call failed.
        If (Not (Me.fensavo_stop_all_running_orders_20_0_23CompletedEvent) Is Nothing) Then
            ' The callback argument is the base class's InvokeCompletedEventArgs, so the cast
            ' succeeds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState reach the subscriber exactly as the base reported
            ' them.
            RaiseEvent fensavo_stop_all_running_orders_20_0_23Completed(Me, New fensavo_stop_all_running_orders_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_scrap_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_scrap_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String) As String
        ' record_no is an Integer sent as xsd:int, so values are limited to the Int32 range.
        ' Unlike the machine-based calls, this operation identifies its target by record number,
        ' not by machine_id.
        Dim results() As Object = Me.Invoke("fensavo_update_scrap_note", New Object() {company_id, company_key, record_no, scrap_note, who})
        ' The returned string is passed back as is; Nothing if the response holds no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_scrap_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match fensavo_update_scrap_note because the base serializes by
        ' that method's parameter list.
        Return Me.BeginInvoke("fensavo_update_scrap_note", New Object() {company_id, company_key, record_no, scrap_note, who}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_scrap_note(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the Begin call and rethrows any fault or transport error it ended with.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the service's String reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_scrap_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String)
        ' Forwards with Nothing userState to the six-argument overload.
        Me.fensavo_update_scrap_noteAsync(company_id, company_key, record_no, scrap_note, who, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_scrap_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String, ByVal userState As Object)
        ' The delegate is stored once per proxy for this operation and reused on every later Async
        ' call.
        If (Me.fensavo_update_scrap_noteOperationCompleted Is Nothing) Then
            Me.fensavo_update_scrap_noteOperationCompleted = AddressOf Me.Onfensavo_update_scrap_noteOperationCompleted
        End If
        ' record_no is boxed as an Integer in the array and serialized with its declared type.
        Me.InvokeAsync("fensavo_update_scrap_note", New Object() {company_id, company_key, record_no, scrap_note, who}, Me.fensavo_update_scrap_noteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the finished scrap-note request to fensavo_update_scrap_noteCompleted.
    ''' </summary>
    Private Sub Onfensavo_update_scrap_noteOperationCompleted(ByVal arg As Object)
        ' No subscriber means the outcome, including any fault, is discarded.
        If (Not (Me.fensavo_update_scrap_noteCompletedEvent) Is Nothing) Then
            ' InvokeAsync supplies this argument type, which the cast relies on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four completion values are wrapped unchanged for the handler.
            RaiseEvent fensavo_update_scrap_noteCompleted(Me, New fensavo_update_scrap_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_scrap_note_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_scrap_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String) As String
        ' This takes the same arguments as fensavo_update_scrap_note but names a different
        ' operation. Only the name string decides which one the service receives.
        Dim results() As Object = Me.Invoke("fensavo_update_scrap_note_3_0_S", New Object() {company_id, company_key, record_no, scrap_note, who})
        ' Returns the reply of the 3_0_S operation as a String; any fault was already thrown by
        ' Invoke.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_scrap_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Identical argument list to the plain scrap-note Begin call; only the name string
        ' differs.
        Return Me.BeginInvoke("fensavo_update_scrap_note_3_0_S", New Object() {company_id, company_key, record_no, scrap_note, who}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_scrap_note_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        ' Must receive the IAsyncResult from Beginfensavo_update_scrap_note_3_0_S on this proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single result element is the returned string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_scrap_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String)
        ' Convenience overload that forwards with a Nothing userState.
        Me.fensavo_update_scrap_note_3_0_SAsync(company_id, company_key, record_no, scrap_note, who, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_scrap_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal scrap_note As String, ByVal who As String, ByVal userState As Object)
        ' This field is separate from the plain scrap-note one, so the two events stay apart even
        ' with matching arguments.
        If (Me.fensavo_update_scrap_note_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_update_scrap_note_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_scrap_note_3_0_SOperationCompleted
        End If
        ' The name string decides which Completed event fires, through the delegate stored above.
        Me.InvokeAsync("fensavo_update_scrap_note_3_0_S", New Object() {company_id, company_key, record_no, scrap_note, who}, Me.fensavo_update_scrap_note_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the 3_0_S scrap-note Completed event after the request ends.
    ''' </summary>
    Private Sub Onfensavo_update_scrap_note_3_0_SOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached to the event.
        If (Not (Me.fensavo_update_scrap_note_3_0_SCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results and Error pass unchanged to the typed event arguments.
            RaiseEvent fensavo_update_scrap_note_3_0_SCompleted(Me, New fensavo_update_scrap_note_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_tool_service_reset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_tool_service_reset(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
        ' Sends only the two company values and the Integer record_no; the reply string is the
        ' only sign of the outcome unless Invoke throws.
        Dim results() As Object = Me.Invoke("fensavo_tool_service_reset", New Object() {company_id, company_key, record_no})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_tool_service_reset(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the reset in the background; Endfensavo_tool_service_reset must receive the
        ' returned IAsyncResult to get the reply or the error.
        Return Me.BeginInvoke("fensavo_tool_service_reset", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_tool_service_reset(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the reset request finishes, then returns its results or throws its
        ' exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the service's reply string, or Nothing if the response had no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_tool_service_resetAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards to the four-argument overload with Nothing as userState, so the Completed
        ' handler receives no caller token.
        Me.fensavo_tool_service_resetAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
End Class
