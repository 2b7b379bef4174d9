' Lets callers run a set of remote SOAP operations in one of three ways: synchronously, through a
' Begin/End pair, or through an Async method paired with a Completed event. Each entry point packs
' its arguments, in declared order, into an object array. It hands that array and the operation
' name to the base protocol's Invoke, BeginInvoke or InvokeAsync, which write a wrapped
' document/literal request and return the reply values as an array whose first item is the result.
' For event-based calls, each operation keeps one completion delegate, made on first use and then
' reused, that turns the base class's completion data into a typed event. An End call needs the
' IAsyncResult from its matching Begin call, and a Completed handler only sees a result if it is
' attached before the reply arrives.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Overload for callers with one stop request in flight at a time: it forwards with a
        ''' Nothing userState, so a Completed handler cannot tell two outstanding stop calls apart
        ''' by their state.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_65Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
            Me.fensavo_stop_work_order_16_1_65Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the stop request without blocking and returns nothing; the outcome arrives
        ''' through the matching Completed event, and userState comes back unchanged in the event
        ''' arguments so a caller can pair each reply with its request.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_65Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and then reused, so
            ' repeated calls do not create a new callback each time; every call through this
            ' overload shares that one delegate.
            If (Me.fensavo_stop_work_order_16_1_65OperationCompleted Is Nothing) Then
                Me.fensavo_stop_work_order_16_1_65OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_65OperationCompleted
            End If
            ' The array is positional and must follow the order the service declares. Swapping who
            ' and app, for example, would send each value under the other's element name. restart
            ' is boxed into the array as a Boolean.
            Me.InvokeAsync("fensavo_stop_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_65OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data once the reply has been read, the call has failed or it was
        ''' cancelled. The base class posts it through the synchronization context captured when
        ''' InvokeAsync ran, so a caller on a UI thread gets the event on that thread.
        ''' </summary>
        Private Sub Onfensavo_stop_work_order_16_1_65OperationCompleted(ByVal arg As Object)
            ' With no subscribers the reply is dropped, any error included, so a failed
            ' asynchronous call that nobody listens to goes unnoticed.
            If (Not (Me.fensavo_stop_work_order_16_1_65CompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs boxed as Object,
                ' so the cast restores the type needed to reach Results and Error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded reply values, and Error, Cancelled and UserState are
                ' passed through as they are, so a handler can check Error and Cancelled before it
                ' reads the result.
                RaiseEvent fensavo_stop_work_order_16_1_65Completed(Me, New fensavo_stop_work_order_16_1_65CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style means the seven arguments travel as child elements of
        ''' a single element named after the operation, in the request namespace given here, without
        ''' SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_70", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stop_work_order_16_1_70(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
            ' Invoke blocks until the whole reply is read. A SOAP fault from the service surfaces
            ' here as a SoapException and a transport failure as a WebException, not as a returned
            ' string.
            Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_70", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
            ' The operation has a single return value, so only the first reply item is read and
            ' cast to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the request and returns at once with an IAsyncResult. The callback runs when the
        ''' reply is ready, and asyncState rides along on that result for the callback to read.
        ''' </summary>
        Public Function Beginfensavo_stop_work_order_16_1_70(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and the same argument order as the synchronous call
            ' above, so both forms send the same request.
            Return Me.BeginInvoke("fensavo_stop_work_order_16_1_70", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must get the IAsyncResult returned by Beginfensavo_stop_work_order_16_1_70. It blocks if
        ''' the reply has not yet arrived, and any fault or transport error from the call is thrown
        ''' here.
        ''' </summary>
        Public Function Endfensavo_stop_work_order_16_1_70(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array has the same shape as in the synchronous call, with the string
            ' result at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, the same shortcut the 16_1_65 operation
        ''' offers.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_70Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
            Me.fensavo_stop_work_order_16_1_70Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the 16_1_70 stop request; the result string arrives in the Completed
        ''' event arguments rather than as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_70Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
            ' This test and the assignment below are not locked, so two threads starting their
            ' first 16_1_70 call together may each build the delegate; both point to the same
            ' handler.
            If (Me.fensavo_stop_work_order_16_1_70OperationCompleted Is Nothing) Then
                Me.fensavo_stop_work_order_16_1_70OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_70OperationCompleted
            End If
            ' Each call sends a new argument array, so the caller may reuse or change its own
            ' variables as soon as this returns.
            Me.InvokeAsync("fensavo_stop_work_order_16_1_70", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_70OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed 16_1_70 call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_stop_work_order_16_1_70OperationCompleted(ByVal arg As Object)
            ' The event is only raised when a handler is attached; otherwise the completion data
            ' is discarded here.
            If (Not (Me.fensavo_stop_work_order_16_1_70CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is set when the base class cancels the pending call, for example
                ' through CancelAsync with the same userState, and a handler should then ignore
                ' Results.
                RaiseEvent fensavo_stop_work_order_16_1_70Completed(Me, New fensavo_stop_work_order_16_1_70CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same seven parameters as the 16_1_70 operation; only the operation name and SOAP action
        ''' differ. Every method on an instance posts to the one Url held by the base protocol.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stop_work_order_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
            ' The argument values are sent as given, with no checking on the client side. An empty
            ' company_key, for instance, still goes out, and the service decides how to answer it.
            Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
            ' CType of a Nothing first item gives Nothing, so callers should allow for a Nothing
            ' result as well as an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the 16_1_81 stop request; nothing is sent twice, and the later End call
        ''' only collects the reply.
        ''' </summary>
        Public Function Beginfensavo_stop_work_order_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_stop_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_stop_work_order_16_1_81. Calling it from the callback passed to
        ''' Begin returns without waiting, because the reply is already in.
        ''' </summary>
        Public Function Endfensavo_stop_work_order_16_1_81(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the operation's only return value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState to the fuller overload below.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
            Me.fensavo_stop_work_order_16_1_81Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler tell overlapping 16_1_81 requests apart. Giving each pending
        ''' call its own object, for example the work order value, keeps the replies separate.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
            ' The delegate is only made if no earlier 16_1_81 call created it.
            If (Me.fensavo_stop_work_order_16_1_81OperationCompleted Is Nothing) Then
                Me.fensavo_stop_work_order_16_1_81OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_81OperationCompleted
            End If
            ' Hands the shared delegate to InvokeAsync, which calls it back once the request has
            ' finished.
            Me.InvokeAsync("fensavo_stop_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_81OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the 16_1_81 operation, invoked by the base class through the
        ''' delegate set up above.
        ''' </summary>
        Private Sub Onfensavo_stop_work_order_16_1_81OperationCompleted(ByVal arg As Object)
            ' Reads the event's backing delegate directly; with no subscribers nothing is raised.
            If (Not (Me.fensavo_stop_work_order_16_1_81CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the untyped completion data, so the handler can
                ' read the reply without its own casts.
                RaiseEvent fensavo_stop_work_order_16_1_81Completed(Me, New fensavo_stop_work_order_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as the other stop-work-order operations: company_id and company_key
        ''' come first, then the work order, user, application, status and restart flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stop_work_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
            ' Blocks the calling thread for the length of the round trip. The base protocol's
            ' Timeout bounds that wait, and a timeout surfaces as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
            ' The reply's first item is cast to String; the service defines what the text means.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for 16_1_121; it returns an IAsyncResult whose AsyncWaitHandle can be waited
        ''' on instead of supplying a callback.
        ''' </summary>
        Public Function Beginfensavo_stop_work_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_stop_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the 16_1_121 reply; each IAsyncResult should be passed to End once.
        ''' </summary>
        Public Function Endfensavo_stop_work_order_16_1_121(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same single string result as the synchronous form.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves no state for the handler to read, which suits
        ''' callers with one 16_1_121 call in flight.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
            Me.fensavo_stop_work_order_16_1_121Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the 16_1_121 request; the caller must attach the Completed handler
        ''' before the reply comes back or the result is lost.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
            ' The field stays set after the first call, so later 16_1_121 calls skip this branch.
            If (Me.fensavo_stop_work_order_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_stop_work_order_16_1_121OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_121OperationCompleted
            End If
            ' The boolean restart is sent as an XML boolean element alongside the six strings.
            Me.InvokeAsync("fensavo_stop_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Base-class callback for 16_1_121. It runs once per call, through the synchronization
        ''' context captured when the call started.
        ''' </summary>
        Private Sub Onfensavo_stop_work_order_16_1_121OperationCompleted(ByVal arg As Object)
            ' The subscriber check keeps an unobserved call from raising anything.
            If (Not (Me.fensavo_stop_work_order_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the same four values the base class reported.
                RaiseEvent fensavo_stop_work_order_16_1_121Completed(Me, New fensavo_stop_work_order_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last of the stop-work-order operations in this class, with the same seven parameters and
        ''' a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_123", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stop_work_order_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
            ' Builds a new seven-item array for each call; the base class pairs the items with the
            ' request elements by position.
            Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
            ' Casts the first reply value to the String return type.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for 16_1_123; the callback may run on a worker thread, so UI code that it
        ''' touches needs marshalling.
        ''' </summary>
        Public Function Beginfensavo_stop_work_order_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_stop_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a 16_1_123 call begun with Beginfensavo_stop_work_order_16_1_123 and rethrows any
        ''' error from that call.
        ''' </summary>
        Public Function Endfensavo_stop_work_order_16_1_123(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string reply in the same form as the synchronous call.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
            Me.fensavo_stop_work_order_16_1_123Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 16_1_123 request; the reply comes through its own Completed event, separate
        ''' from those of the other stop-work-order operations.
        ''' </summary>
        Public Overloads Sub fensavo_stop_work_order_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.fensavo_stop_work_order_16_1_123OperationCompleted Is Nothing) Then
                Me.fensavo_stop_work_order_16_1_123OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_123OperationCompleted
            End If
            ' Passes the shared delegate together with the caller's userState, which comes back on
            ' completion.
            Me.InvokeAsync("fensavo_stop_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_123OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base-class completion data for 16_1_123 into the typed event.
        ''' </summary>
        Private Sub Onfensavo_stop_work_order_16_1_123OperationCompleted(ByVal arg As Object)
            ' Completion data is discarded when no handler is attached.
            If (Not (Me.fensavo_stop_work_order_16_1_123CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error before reading the result, since Results is not
                ' filled when the call fails.
                RaiseEvent fensavo_stop_work_order_16_1_123Completed(Me, New fensavo_stop_work_order_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters here: insatser is a Double and is sent as an XML double, written in
        ''' invariant form, so 2.5 goes out as 2.5 whatever the machine's decimal separator.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_missing_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_missing_tool(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal insatser As Double) As String
            ' The Double is boxed into the argument array next to the three strings.
            Dim results() As Object = Me.Invoke("fensavo_create_missing_tool", New Object() {company_id, company_key, strTool_id, insatser})
            ' The string reply is the first and only value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the tool-creation request; insatser keeps its place as the fourth
        ''' argument.
        ''' </summary>
        Public Function Beginfensavo_create_missing_tool(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal insatser As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_missing_tool", New Object() {company_id, company_key, strTool_id, insatser}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply started by Beginfensavo_create_missing_tool.
        ''' </summary>
        Public Function Endfensavo_create_missing_tool(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first reply value is cast to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_missing_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal insatser As Double)
            Me.fensavo_create_missing_toolAsync(company_id, company_key, strTool_id, insatser, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based tool creation; userState comes back unchanged in the Completed event
        ''' arguments.
        ''' </summary>
        Public Overloads Sub fensavo_create_missing_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal insatser As Double, ByVal userState As Object)
            ' The delegate is built on the first asynchronous tool-creation call.
            If (Me.fensavo_create_missing_toolOperationCompleted Is Nothing) Then
                Me.fensavo_create_missing_toolOperationCompleted = AddressOf Me.Onfensavo_create_missing_toolOperationCompleted
            End If
            ' The four arguments follow the same order as the synchronous call.
            Me.InvokeAsync("fensavo_create_missing_tool", New Object() {company_id, company_key, strTool_id, insatser}, Me.fensavo_create_missing_toolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for tool creation.
        ''' </summary>
        Private Sub Onfensavo_create_missing_toolOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, neither the result nor any error reaches the caller.
            If (Not (Me.fensavo_create_missing_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply and its status in the typed arguments.
                RaiseEvent fensavo_create_missing_toolCompleted(Me, New fensavo_create_missing_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strReverted_card_nos is a single string element; this client does not split, check or
        ''' reformat it, so any list of card numbers must already be in the form the service
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_revert_cancellation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_revert_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal strReverted_card_nos As String) As String
            ' Three arguments: the two company values and the card-number string.
            Dim results() As Object = Me.Invoke("fensavo_revert_cancellation", New Object() {company_id, company_key, strReverted_card_nos})
            ' Returns the service's string reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the revert request; the End call must get the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_revert_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal strReverted_card_nos As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_revert_cancellation", New Object() {company_id, company_key, strReverted_card_nos}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the revert reply is in and rethrows any error from the call.
        ''' </summary>
        Public Function Endfensavo_revert_cancellation(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string reply as the synchronous form.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_revert_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal strReverted_card_nos As String)
            Me.fensavo_revert_cancellationAsync(company_id, company_key, strReverted_card_nos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based revert; each call sends its own argument array, so several reverts can be
        ''' started in turn.
        ''' </summary>
        Public Overloads Sub fensavo_revert_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal strReverted_card_nos As String, ByVal userState As Object)
            ' Creates the revert completion delegate once.
            If (Me.fensavo_revert_cancellationOperationCompleted Is Nothing) Then
                Me.fensavo_revert_cancellationOperationCompleted = AddressOf Me.Onfensavo_revert_cancellationOperationCompleted
            End If
            ' Hands the arguments, the shared delegate and the caller's state to the base class.
            Me.InvokeAsync("fensavo_revert_cancellation", New Object() {company_id, company_key, strReverted_card_nos}, Me.fensavo_revert_cancellationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the revert completion and passes it on as the typed event.
        ''' </summary>
        Private Sub Onfensavo_revert_cancellationOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_revert_cancellationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the reply string through Results, plus the error, cancel and
                ' state values.
                RaiseEvent fensavo_revert_cancellationCompleted(Me, New fensavo_revert_cancellationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name is split over two lines and joined with &amp;, so it must be kept as one
        ''' continuous name; adding a space at the join would change the SOAP action sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_events_active_16" & _
            "_1_57", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_events_active_16_1_57(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal tool_status As String) As System.Data.DataSet
            ' Ten positional arguments: event_internal_activity_id is the only Integer and sits
            ' eighth, so inserting a parameter earlier in the list shifts every later one.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_events_active_16_1_57", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id, tool_status})
            ' The reply carries a serialized DataSet, schema and rows, which the serializer
            ' rebuilds before the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the activity-event query, with the same ten arguments in the same order.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_events_active_16_1_57(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal tool_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_events_active_16_1_57", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id, tool_status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet rebuilt from the reply and rethrows any error from the call.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_events_active_16_1_57(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast expects the first reply value to be a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all ten filters with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_events_active_16_1_57Async(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal tool_status As String)
            Me.fensavo_get_internal_activity_events_active_16_1_57Async(company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id, tool_status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the activity-event query; the DataSet arrives in the Completed event
        ''' arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_events_active_16_1_57Async(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal tool_status As String, ByVal userState As Object)
            ' The query's completion delegate is created on first use.
            If (Me.fensavo_get_internal_activity_events_active_16_1_57OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_events_active_16_1_57OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_events_active_16_1_57OperationCompleted
            End If
            ' Sends the ten filters in the order the service declares, with the shared delegate
            ' and the caller's state.
            Me.InvokeAsync("fensavo_get_internal_activity_events_active_16_1_57", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id, tool_status}, Me.fensavo_get_internal_activity_events_active_16_1_57OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the activity-event query.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_events_active_16_1_57OperationCompleted(ByVal arg As Object)
            ' A query nobody listens to finishes without raising anything.
            If (Not (Me.fensavo_get_internal_activity_events_active_16_1_57CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The rebuilt DataSet travels in Results to the typed arguments.
                RaiseEvent fensavo_get_internal_activity_events_active_16_1_57Completed(Me, New fensavo_get_internal_activity_events_active_16_1_57CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an employee value and returns a DataSet instead of a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_signed_in_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_signed_in_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String) As System.Data.DataSet
            ' Three arguments: company_id, company_key and strEmployee.
            Dim results() As Object = Me.Invoke("fensavo_check_signed_in_Monitor", New Object() {company_id, company_key, strEmployee})
            ' Casts the first reply value to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the sign-in check.
        ''' </summary>
        Public Function Beginfensavo_check_signed_in_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_signed_in_Monitor", New Object() {company_id, company_key, strEmployee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the sign-in check reply as a DataSet.
        ''' </summary>
        Public Function Endfensavo_check_signed_in_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the synchronous form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_check_signed_in_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String)
            Me.fensavo_check_signed_in_MonitorAsync(company_id, company_key, strEmployee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based sign-in check; the DataSet comes back through its Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_check_signed_in_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal userState As Object)
            ' Creates the sign-in check delegate once.
            If (Me.fensavo_check_signed_in_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_check_signed_in_MonitorOperationCompleted = AddressOf Me.Onfensavo_check_signed_in_MonitorOperationCompleted
            End If
            ' Sends the employee value after the two company values.
            Me.InvokeAsync("fensavo_check_signed_in_Monitor", New Object() {company_id, company_key, strEmployee}, Me.fensavo_check_signed_in_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the sign-in check.
        ''' </summary>
        Private Sub Onfensavo_check_signed_in_MonitorOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.fensavo_check_signed_in_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the DataSet and call status on as typed arguments.
                RaiseEvent fensavo_check_signed_in_MonitorCompleted(Me, New fensavo_check_signed_in_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' op_no is sent as a string, not a number, so leading zeros or other text reach the
        ''' service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_new_revision_warning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_new_revision_warning(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal op_no As String, ByVal strRevision As String) As String
            ' Five positional arguments: part number, operation number, then revision.
            Dim results() As Object = Me.Invoke("fensavo_new_revision_warning", New Object() {company_id, company_key, strPart_no, op_no, strRevision})
            ' Returns the service's string reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the revision warning request.
        ''' </summary>
        Public Function Beginfensavo_new_revision_warning(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal op_no As String, ByVal strRevision As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_new_revision_warning", New Object() {company_id, company_key, strPart_no, op_no, strRevision}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the revision warning reply and rethrows any error from the call.
        ''' </summary>
        Public Function Endfensavo_new_revision_warning(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's first value is the string result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_new_revision_warningAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal op_no As String, ByVal strRevision As String)
            Me.fensavo_new_revision_warningAsync(company_id, company_key, strPart_no, op_no, strRevision, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based revision warning; userState lets a handler match replies to parts when
        ''' several checks overlap.
        ''' </summary>
        Public Overloads Sub fensavo_new_revision_warningAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal op_no As String, ByVal strRevision As String, ByVal userState As Object)
            ' Builds the revision warning delegate on first use.
            If (Me.fensavo_new_revision_warningOperationCompleted Is Nothing) Then
                Me.fensavo_new_revision_warningOperationCompleted = AddressOf Me.Onfensavo_new_revision_warningOperationCompleted
            End If
            ' The argument order follows the synchronous call.
            Me.InvokeAsync("fensavo_new_revision_warning", New Object() {company_id, company_key, strPart_no, op_no, strRevision}, Me.fensavo_new_revision_warningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the revision warning.
        ''' </summary>
        Private Sub Onfensavo_new_revision_warningOperationCompleted(ByVal arg As Object)
            ' No handler means no event is raised.
            If (Not (Me.fensavo_new_revision_warningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply string and its status in the typed arguments.
                RaiseEvent fensavo_new_revision_warningCompleted(Me, New fensavo_new_revision_warningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that returns a Boolean; the printer name is sent as a plain
        ''' string next to the machine and card number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_print_green_card", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_print_green_card(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal default_green_printer As String) As Boolean
            ' Five arguments, with default_green_printer last.
            Dim results() As Object = Me.Invoke("fensavo_print_green_card", New Object() {company_id, company_key, machine_id, card_no, default_green_printer})
            ' CType unboxes the Boolean that the serializer read from the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the print request.
        ''' </summary>
        Public Function Beginfensavo_print_green_card(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal default_green_printer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_print_green_card", New Object() {company_id, company_key, machine_id, card_no, default_green_printer}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply from the matching Begin call and rethrows any error from the
        ''' call.
        ''' </summary>
        Public Function Endfensavo_print_green_card(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unboxing as the synchronous form.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the print overload that takes a state object, so the
        ''' print result can only be told apart from others by order of arrival.
        ''' </summary>
        Public Overloads Sub fensavo_print_green_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal default_green_printer As String)
            Me.fensavo_print_green_cardAsync(company_id, company_key, machine_id, card_no, default_green_printer, Nothing)
        End Sub
        
    End Class
    
End Namespace
