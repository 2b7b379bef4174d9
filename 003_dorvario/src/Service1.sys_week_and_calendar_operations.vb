' Exposes twelve remote operations of a SOAP web service as methods on a client proxy, each
' offered in three calling styles: a blocking call, a Begin/End pair built on IAsyncResult, and an
' event-based Async call that reports back through a Completed event. Every style hands the base
' SoapHttpClientProtocol an operation name as a string plus the arguments packed positionally in
' an Object array, and that name must match the method carrying the SoapDocumentMethod attribute.
' Every operation sends a company_id and company_key pair first; eleven return a DataSet and one
' returns a Boolean. For the event style, each operation keeps its own lazily created completion
' delegate field and its own Completed event, so callbacks of different operations never share
' state.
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
        ''' The attribute fixes the wire format: literal use with wrapped parameters means the
        ''' request body is a single element named after the operation, holding each parameter as a
        ''' child element in declaration order, and the first string travels as the SOAPAction.
        ''' Invoke finds this attribute by method name, so it has to stay on the blocking method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_sys_week", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sys_week(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke serializes the array positionally against this method's parameter list, sends
            ' the request and blocks until the reply is parsed; a SOAP fault comes back as a
            ' thrown SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_week", New Object() {company_id, company_key})
            ' Slot 0 of the result array holds the operation's return value, and this operation
            ' has no out parameters after it. The cast only narrows the reference, so if slot 0 is
            ' Nothing the caller receives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; the callback runs when the reply arrives, and
        ''' asyncState comes back through the returned handle's AsyncState property.
        ''' </summary>
        Public Function Beginfensavo_get_sys_week(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the operation by the name of the blocking method, not this
            ' Begin method. Renaming fensavo_get_sys_week means changing this string too.
            Return Me.BeginInvoke("fensavo_get_sys_week", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by Beginfensavo_get_sys_week; EndInvoke waits if the
        ''' reply is still outstanding, and any fault or transport error from the call is thrown
        ''' here rather than from Begin.
        ''' </summary>
        Public Function Endfensavo_get_sys_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks exactly as the blocking call does, so both styles yield the same DataSet for
            ' the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state, so the Completed event sees Nothing in UserState;
        ''' callers running several of these at once cannot tell the replies apart unless they use
        ''' the three-argument overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_sys_weekAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_sys_weekAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the result is delivered later by raising fensavo_get_sys_weekCompleted,
        ''' not through a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_sys_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later call,
            ' so all calls of this operation route through the same handler method.
            If (Me.fensavo_get_sys_weekOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_weekOperationCompleted = AddressOf Me.Onfensavo_get_sys_weekOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context and posts the completion
            ' delegate back to it, for example onto a UI thread, instead of running it on a
            ' network thread; userState is passed through untouched.
            Me.InvokeAsync("fensavo_get_sys_week", New Object() {company_id, company_key}, Me.fensavo_get_sys_weekOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs the base class builds and turns them into the
        ''' typed arguments for this operation's event.
        ''' </summary>
        Private Sub Onfensavo_get_sys_weekOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing delegate; with no subscriber the reply is dropped here and
            ' no typed args are built, so a result or error nobody listens for goes unreported.
            If (Not (Me.fensavo_get_sys_weekCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged; handlers check
                ' Error and Cancelled first, because the result is only meaningful when the call
                ' succeeded.
                RaiseEvent fensavo_get_sys_weekCompleted(Me, New fensavo_get_sys_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations; only the action string and operation name differ,
        ''' and both must match what the service publishes for the server to route the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_server_admin_get_sys_week", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_sys_week(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The string given to Invoke must equal this method's own name, because the base class
            ' resolves the operation's metadata by that name; a mismatch fails before any request
            ' is sent.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_sys_week", New Object() {company_id, company_key})
            ' Hands back the DataSet from slot 0 as is; callers own it and may modify it without
            ' affecting the proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult is the only link to the reply, so it has to be kept and later
        ''' passed to Endfensavo_server_admin_get_sys_week.
        ''' </summary>
        Public Function Beginfensavo_server_admin_get_sys_week(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_get_sys_week", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in if called early; calling it from inside the callback given
        ''' to Begin avoids that wait.
        ''' </summary>
        Public Function Endfensavo_server_admin_get_sys_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the three-argument overload with a null user state.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_get_sys_weekAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_server_admin_get_sys_weekAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' A new argument array is built for each call, so every pending request carries its own
        ''' set of parameters.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_get_sys_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The check runs on every call, but the assignment happens only once per proxy
            ' instance.
            If (Me.fensavo_server_admin_get_sys_weekOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_sys_weekOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_sys_weekOperationCompleted
            End If
            ' InvokeAsync calls back the delegate, not the event; the event is raised only from
            ' the handler below.
            Me.InvokeAsync("fensavo_server_admin_get_sys_week", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_sys_weekOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_sys_weekOperationCompleted(ByVal arg As Object)
            ' Because this check runs when the reply arrives rather than when the call starts, a
            ' handler attached after starting the call still receives the result.
            If (Not (Me.fensavo_server_admin_get_sys_weekCompletedEvent) Is Nothing) Then
                ' The cast holds on this path because InvokeAsync hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with Me as sender, so one handler attached to several proxy instances can
                ' tell which one finished.
                RaiseEvent fensavo_server_admin_get_sys_weekCompleted(Me, New fensavo_server_admin_get_sys_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-parameter DataSet operation under the same literal, wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_users_with_employee", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_users_with_employee(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the whole round trip, up to the Timeout set on the
            ' proxy; on a UI thread the Async overloads keep the interface responsive.
            Dim results() As Object = Me.Invoke("fensavo_get_users_with_employee", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same argument order as the blocking call; the callback may run on a thread-pool thread,
        ''' so touching UI from it needs marshalling.
        ''' </summary>
        Public Function Beginfensavo_get_users_with_employee(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_users_with_employee", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called once for each Begin call to collect the DataSet or the error.
        ''' </summary>
        Public Function Endfensavo_get_users_with_employee(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_users_with_employeeAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_users_with_employeeAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calling this while an earlier call is still pending needs a distinct userState per call
        ''' so the Completed handler can match replies to requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_users_with_employeeAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_users_with_employeeOperationCompleted Is Nothing) Then
                Me.fensavo_get_users_with_employeeOperationCompleted = AddressOf Me.Onfensavo_get_users_with_employeeOperationCompleted
            End If
            ' Parameters travel in the same order as in the blocking method: company_id, then
            ' company_key.
            Me.InvokeAsync("fensavo_get_users_with_employee", New Object() {company_id, company_key}, Me.fensavo_get_users_with_employeeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_users_with_employeeOperationCompleted(ByVal arg As Object)
            ' The typed args are built only when at least one handler is attached.
            If (Not (Me.fensavo_get_users_with_employeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when fensavo_get_users_with_employeeAsync was
                ' called.
                RaiseEvent fensavo_get_users_with_employeeCompleted(Me, New fensavo_get_users_with_employeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A two-parameter DataSet operation; the request element carries only the two company
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_server_admin_get_language", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_language(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous round trip; the returned array has one slot because the operation
            ' declares no out parameters.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_language", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pairs with Endfensavo_server_admin_get_language; the two must be used together on the
        ''' same proxy instance.
        ''' </summary>
        Public Function Beginfensavo_server_admin_get_language(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_get_language", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the call when the result is collected.
        ''' </summary>
        Public Function Endfensavo_server_admin_get_language(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_get_languageAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_server_admin_get_languageAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_get_languageAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds the completion delegate the first time this operation is started.
            If (Me.fensavo_server_admin_get_languageOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_languageOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_languageOperationCompleted
            End If
            ' Returns immediately; the outcome arrives only through
            ' fensavo_server_admin_get_languageCompleted.
            Me.InvokeAsync("fensavo_server_admin_get_language", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_languageOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_languageOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is discarded at this point.
            If (Not (Me.fensavo_server_admin_get_languageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the DataSet in slot 0, the same position the blocking call reads.
                RaiseEvent fensavo_server_admin_get_languageCompleted(Me, New fensavo_server_admin_get_languageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with four string parameters and a Boolean reply; the wrapped
        ''' style sends all four as sibling elements in the order listed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_check_if_company_exists", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_if_company_exists(ByVal company_id As String, ByVal company_key As String, ByVal check_company_id As String, ByVal check_company_key As String) As Boolean
            ' The array order must follow the declaration: company_id and company_key first as in
            ' every other operation, then check_company_id and check_company_key; swapping the
            ' pairs would send each value under the other pair's element names without any error.
            Dim results() As Object = Me.Invoke("fensavo_check_if_company_exists", New Object() {company_id, company_key, check_company_id, check_company_key})
            ' Slot 0 is unboxed to Boolean; if it were Nothing, the VB conversion would yield
            ' False rather than throwing, so False alone does not prove a reply was parsed.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The two extra parameters sit before callback and asyncState, matching the Begin pattern
        ''' of arguments first, then the callback pair.
        ''' </summary>
        Public Function Beginfensavo_check_if_company_exists(ByVal company_id As String, ByVal company_key As String, ByVal check_company_id As String, ByVal check_company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_if_company_exists", New Object() {company_id, company_key, check_company_id, check_company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same unboxing as the blocking call, applied once the asynchronous reply has arrived.
        ''' </summary>
        Public Function Endfensavo_check_if_company_exists(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all four values with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_check_if_company_existsAsync(ByVal company_id As String, ByVal company_key As String, ByVal check_company_id As String, ByVal check_company_key As String)
            Me.fensavo_check_if_company_existsAsync(company_id, company_key, check_company_id, check_company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' A useful userState is the check_company_id itself, so the handler knows which company a
        ''' True or False answer belongs to.
        ''' </summary>
        Public Overloads Sub fensavo_check_if_company_existsAsync(ByVal company_id As String, ByVal company_key As String, ByVal check_company_id As String, ByVal check_company_key As String, ByVal userState As Object)
            If (Me.fensavo_check_if_company_existsOperationCompleted Is Nothing) Then
                Me.fensavo_check_if_company_existsOperationCompleted = AddressOf Me.Onfensavo_check_if_company_existsOperationCompleted
            End If
            ' All four values are boxed into the array in declaration order, as in the blocking
            ' call.
            Me.InvokeAsync("fensavo_check_if_company_exists", New Object() {company_id, company_key, check_company_id, check_company_key}, Me.fensavo_check_if_company_existsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_if_company_existsOperationCompleted(ByVal arg As Object)
            ' Skips building typed args when no handler is attached.
            If (Not (Me.fensavo_check_if_company_existsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean sits in Results slot 0; handlers read it only after checking Error
                ' and Cancelled.
                RaiseEvent fensavo_check_if_company_existsCompleted(Me, New fensavo_check_if_company_existsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter DataSet operation, bound the same way as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_site", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_site(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the DataSet arrives or an exception is thrown.
            Dim results() As Object = Me.Invoke("fensavo_get_site", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the handle goes to Endfensavo_get_site.
        ''' </summary>
        Public Function Beginfensavo_get_site(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_site", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_get_site(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_siteAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_siteAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns; the result comes through fensavo_get_siteCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_siteAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Reuses the completion delegate once created.
            If (Me.fensavo_get_siteOperationCompleted Is Nothing) Then
                Me.fensavo_get_siteOperationCompleted = AddressOf Me.Onfensavo_get_siteOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_site", New Object() {company_id, company_key}, Me.fensavo_get_siteOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_siteOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is discarded.
            If (Not (Me.fensavo_get_siteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_siteCompleted(Me, New fensavo_get_siteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter DataSet operation with the shared binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_shifts", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shifts(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous round trip; the arguments are matched to parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_get_shifts", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start paired with Endfensavo_get_shifts.
        ''' </summary>
        Public Function Beginfensavo_get_shifts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_shifts", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then returns slot 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_shifts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_shiftsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_shiftsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start; pass a distinct userState when running several calls at once.
        ''' </summary>
        Public Overloads Sub fensavo_get_shiftsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_shiftsOperationCompleted Is Nothing) Then
                Me.fensavo_get_shiftsOperationCompleted = AddressOf Me.Onfensavo_get_shiftsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_shifts", New Object() {company_id, company_key}, Me.fensavo_get_shiftsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_shiftsOperationCompleted(ByVal arg As Object)
            ' A missing handler means no event and no typed args.
            If (Not (Me.fensavo_get_shiftsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_shiftsCompleted(Me, New fensavo_get_shiftsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter DataSet operation with the shared binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_daytypes", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_daytypes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks for the round trip and throws on fault or transport error.
            Dim results() As Object = Me.Invoke("fensavo_get_daytypes", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; asyncState comes back on the handle.
        ''' </summary>
        Public Function Beginfensavo_get_daytypes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_daytypes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; call it once per Begin call.
        ''' </summary>
        Public Function Endfensavo_get_daytypes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_daytypesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_daytypesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports through fensavo_get_daytypesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_daytypesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_daytypesOperationCompleted Is Nothing) Then
                Me.fensavo_get_daytypesOperationCompleted = AddressOf Me.Onfensavo_get_daytypesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_daytypes", New Object() {company_id, company_key}, Me.fensavo_get_daytypesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_daytypesOperationCompleted(ByVal arg As Object)
            ' Reply is dropped when no handler is attached.
            If (Not (Me.fensavo_get_daytypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_daytypesCompleted(Me, New fensavo_get_daytypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter DataSet operation with the shared binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_template", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous call; slot 0 of the reply holds the DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_template", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start paired with Endfensavo_get_template.
        ''' </summary>
        Public Function Beginfensavo_get_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_template", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows the call's failure or returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_templateAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_templateAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start; the completion delegate is bound on first use.
        ''' </summary>
        Public Overloads Sub fensavo_get_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_templateOperationCompleted Is Nothing) Then
                Me.fensavo_get_templateOperationCompleted = AddressOf Me.Onfensavo_get_templateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_template", New Object() {company_id, company_key}, Me.fensavo_get_templateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_templateOperationCompleted(ByVal arg As Object)
            ' Skips raising when nobody listens.
            If (Not (Me.fensavo_get_templateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_templateCompleted(Me, New fensavo_get_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding, but this operation adds an Integer parameter after the two company values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_calendar_template_schedule", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_calendar_template_schedule(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer) As System.Data.DataSet
            ' The Integer is boxed into the Object array and serialized after the two strings as
            ' an xsd int element; for example, template 42 travels as an element named
            ' calendar_template_id whose text is 42.
            Dim results() As Object = Me.Invoke("fensavo_get_calendar_template_schedule", New Object() {company_id, company_key, calendar_template_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Integer sits between company_key and callback, mirroring the blocking signature.
        ''' </summary>
        Public Function Beginfensavo_get_calendar_template_schedule(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_calendar_template_schedule", New Object() {company_id, company_key, calendar_template_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from slot 0 once the reply is in.
        ''' </summary>
        Public Function Endfensavo_get_calendar_template_schedule(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the template id with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_calendar_template_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer)
            Me.fensavo_get_calendar_template_scheduleAsync(company_id, company_key, calendar_template_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' A userState such as the template id lets the handler match each schedule to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_calendar_template_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_template_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_calendar_template_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_get_calendar_template_scheduleOperationCompleted = AddressOf Me.Onfensavo_get_calendar_template_scheduleOperationCompleted
            End If
            ' Boxing happens here as in the blocking call, so the same element order is sent.
            Me.InvokeAsync("fensavo_get_calendar_template_schedule", New Object() {company_id, company_key, calendar_template_id}, Me.fensavo_get_calendar_template_scheduleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_calendar_template_scheduleOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.fensavo_get_calendar_template_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_calendar_template_scheduleCompleted(Me, New fensavo_get_calendar_template_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding; the third parameter is an Integer calendar id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_calendar_schedule", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_calendar_schedule(ByVal company_id As String, ByVal company_key As String, ByVal calendar_id As Integer) As System.Data.DataSet
            ' The calendar id is boxed and sent as the third element, after company_id and
            ' company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_calendar_schedule", New Object() {company_id, company_key, calendar_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for this operation; keep the handle for Endfensavo_get_calendar_schedule.
        ''' </summary>
        Public Function Beginfensavo_get_calendar_schedule(ByVal company_id As String, ByVal company_key As String, ByVal calendar_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_calendar_schedule", New Object() {company_id, company_key, calendar_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if needed and unpacks slot 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_calendar_schedule(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_calendar_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_id As Integer)
            Me.fensavo_get_calendar_scheduleAsync(company_id, company_key, calendar_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing the calendar_id as userState lets the handler tell which calendar's schedule
        ''' arrived.
        ''' </summary>
        Public Overloads Sub fensavo_get_calendar_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal calendar_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_calendar_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_get_calendar_scheduleOperationCompleted = AddressOf Me.Onfensavo_get_calendar_scheduleOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_calendar_schedule", New Object() {company_id, company_key, calendar_id}, Me.fensavo_get_calendar_scheduleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_calendar_scheduleOperationCompleted(ByVal arg As Object)
            ' Drops the reply when no handler is attached.
            If (Not (Me.fensavo_get_calendar_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_calendar_scheduleCompleted(Me, New fensavo_get_calendar_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter DataSet operation with the shared binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.staffplan.example/ws/Service1/fensavo_get_created_calendars", RequestNamespace:="http://www.staffplan.example/ws/Service1", ResponseNamespace:="http://www.staffplan.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_created_calendars(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Synchronous round trip with the two company values only.
            Dim results() As Object = Me.Invoke("fensavo_get_created_calendars", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start paired with Endfensavo_get_created_calendars.
        ''' </summary>
        Public Function Beginfensavo_get_created_calendars(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_created_calendars", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the result or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_get_created_calendars(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_created_calendarsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_created_calendarsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start; returns at once.
        ''' </summary>
        Public Overloads Sub fensavo_get_created_calendarsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_created_calendarsOperationCompleted Is Nothing) Then
                Me.fensavo_get_created_calendarsOperationCompleted = AddressOf Me.Onfensavo_get_created_calendarsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_created_calendars", New Object() {company_id, company_key}, Me.fensavo_get_created_calendarsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_created_calendarsOperationCompleted(ByVal arg As Object)
            ' Without a handler no typed args are built.
            If (Not (Me.fensavo_get_created_calendarsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured at the start of the call, with Me
                ' as sender.
                RaiseEvent fensavo_get_created_calendarsCompleted(Me, New fensavo_get_created_calendarsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
