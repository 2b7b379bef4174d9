' Client-side proxy methods that call SOAP operations on a remote service and return each reply as
' a DataSet. Every call takes a company id and key, and some add a slide show id or a card number.
' Each operation except the last has five members: a blocking call, a Begin/End pair for the
' IAsyncResult pattern, and two XxxAsync overloads that report through a matching Completed event.
' All of them hand the operation name and an ordered argument array to the inherited Invoke,
' BeginInvoke or InvokeAsync of SoapHttpClientProtocol. Those methods build the wrapped
' document/literal request from the SoapDocumentMethod attribute on the method with that name. The
' event-based path uses one completion delegate field per operation, created on first use, and
' checks the event's backing field before raising it.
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
    
    ''' <summary>
    ''' The action URI in this attribute is sent as the SOAPAction header, and RequestNamespace and
    ''' ResponseNamespace set the namespace of the wrapper elements. Wrapped style puts the
    ''' parameters inside one element named after the operation, with each parameter's name as its
    ''' child element name, so renaming a parameter changes what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_text_content_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_text_content_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Invoke uses the name string to find this method and its attribute, writes the array
        ' items in order as the company_id and company_key elements, and blocks until the reply
        ' arrives. A SOAP fault from the server is thrown here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_text_content_list", New Object() {company_id, company_key})
        ' Index 0 of results holds the operation's return value, and any ByRef values would follow
        ' it. These operations have none, so only index 0 is read. CType throws
        ' InvalidCastException if the reply is not a DataSet and passes a null reply through as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request and returns at once without waiting for the reply. asyncState comes
    ''' back unchanged as AsyncState on the IAsyncResult that the callback receives.
    ''' </summary>
    Public Function Beginfensavo_get_attention_text_content_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback may be Nothing. The caller then has to wait on or poll the returned
        ' IAsyncResult before calling the End method.
        Return Me.BeginInvoke("fensavo_get_attention_text_content_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_text_content_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks if the request is still running. Any transport error or SOAP fault is
        ' thrown here and not from the Begin call, so a caller that never calls End never sees the
        ' failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same cast as the blocking call, so a reply of another type fails here and not
        ' inside BeginInvoke.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Callers that start overlapping requests and need to tell their
    ''' Completed events apart should use the overload that takes userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_attention_text_content_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_attention_text_content_listAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is stored with the pending operation and returned as UserState in the Completed
    ''' event, so one handler can match each result to the call that started it.
    ''' </summary>
    Public Overloads Sub fensavo_get_attention_text_content_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance and then reused for every later call to
        ' this operation, so repeated calls do not allocate a new delegate each time.
        If (Me.fensavo_get_attention_text_content_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_text_content_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_text_content_listOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. In a UI or ASP.NET context
        ' the completion method below therefore runs back on that context, not on a pool thread.
        Me.InvokeAsync("fensavo_get_attention_text_content_list", New Object() {company_id, company_key}, Me.fensavo_get_attention_text_content_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion from InvokeAsync and turns the general InvokeCompletedEventArgs into
    ''' this operation's own event args type.
    ''' </summary>
    Private Sub Onfensavo_get_attention_text_content_listOperationCompleted(ByVal arg As Object)
        ' The hidden field that VB creates for the event is Nothing while no handler is attached.
        ' In that case the reply, including any Error, is dropped without notice.
        If (Not (Me.fensavo_get_attention_text_content_listCompletedEvent) Is Nothing) Then
            ' InvokeAsync gives this callback an InvokeCompletedEventArgs as its Object argument,
            ' so the cast matches what arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A handler has to
            ' check Error and Cancelled before it uses the result.
            RaiseEvent fensavo_get_attention_text_content_listCompleted(Me, New fensavo_get_attention_text_content_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same two string parameters as the text-content operation and differs only in the
    ''' name and action URI. If the name strings are swapped, the call still compiles and quietly
    ''' reaches the other server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slide_type_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slide_type_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The name string must match this method's name exactly, because Invoke uses it to find
        ' the attribute above. A typo is reported only when the call runs, not at compile time.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slide_type_list", New Object() {company_id, company_key})
        ' Returns whatever DataSet the server sent. The proxy does not check which tables or
        ' columns it contains.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slide_type_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Completion is reported through the callback. Endfensavo_get_attention_slide_type_list
        ' must be called with the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_attention_slide_type_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slide_type_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult passed here should come from Beginfensavo_get_attention_slide_type_list
        ' on this same proxy instance, since the result is cast as this operation's reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same shorthand as the other single-state overloads: userState is Nothing, so the Completed
    ''' event cannot tell concurrent calls of this operation apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_attention_slide_type_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_attention_slide_type_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slide_type_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Each operation has its own completion delegate field. A slide-type request and a
        ' text-content request started together therefore finish through different handlers and
        ' raise different events.
        If (Me.fensavo_get_attention_slide_type_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slide_type_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_slide_type_listOperationCompleted
        End If
        ' The argument array order must match the blocking method's parameter order, because the
        ' base class maps array items to parameters by position.
        Me.InvokeAsync("fensavo_get_attention_slide_type_list", New Object() {company_id, company_key}, Me.fensavo_get_attention_slide_type_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slide_type_listOperationCompleted(ByVal arg As Object)
        ' The handler check happens when the reply arrives, not when the call starts. A handler
        ' attached after the call begins but before it finishes still receives the event.
        If (Not (Me.fensavo_get_attention_slide_type_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args wrap the same Results array that the blocking call indexes at
            ' 0.
            RaiseEvent fensavo_get_attention_slide_type_listCompleted(Me, New fensavo_get_attention_slide_type_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _3_0_N suffix is part of both the action URI and the wrapper element name, and the
    ''' server dispatches on it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slide_type_list_3_0_N", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slide_type_list_3_0_N(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A separate server operation with its own action URI, not an alias of
        ' fensavo_get_attention_slide_type_list.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slide_type_list_3_0_N", New Object() {company_id, company_key})
        ' Returns the DataSet exactly as it came back. Any difference in table layout from the
        ' unsuffixed operation comes from the server, not from this proxy.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slide_type_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin and End must use the same suffixed operation. Mixing them with the unsuffixed pair
        ' would cast a reply from one call as if it came from another.
        Return Me.BeginInvoke("fensavo_get_attention_slide_type_list_3_0_N", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slide_type_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the suffixed request finishes and rethrows its error, if there was one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_attention_slide_type_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the userState overload with Nothing.
        Me.fensavo_get_attention_slide_type_list_3_0_NAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slide_type_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Uses its own lazily created delegate field, separate from the unsuffixed slide-type
        ' operation, so the two event-based calls never share a completion path.
        If (Me.fensavo_get_attention_slide_type_list_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slide_type_list_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_attention_slide_type_list_3_0_NOperationCompleted
        End If
        ' The name string here has to match the suffixed method exactly, or InvokeAsync fails when
        ' the request is made.
        Me.InvokeAsync("fensavo_get_attention_slide_type_list_3_0_N", New Object() {company_id, company_key}, Me.fensavo_get_attention_slide_type_list_3_0_NOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slide_type_list_3_0_NOperationCompleted(ByVal arg As Object)
        ' With no handler on this suffixed event, the reply is dropped even if a handler is
        ' attached to the unsuffixed slide-type event.
        If (Not (Me.fensavo_get_attention_slide_type_list_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The suffixed event args type is built from the same four values the other events
            ' use.
            RaiseEvent fensavo_get_attention_slide_type_list_3_0_NCompleted(Me, New fensavo_get_attention_slide_type_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI is split over two lines with &amp; _. The joined string must equal the full
    ''' operation URI, so adding a space or dropping a character at the split changes the SOAPAction
    ''' the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_server_admin_get_attention_slide_ty"& _ 
        "pe_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_server_admin_get_attention_slide_type_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The name string is written on a single line and must still match the method name, even
        ' though the attribute's URI is split above.
        Dim results() As Object = Me.Invoke("fensavo_server_admin_get_attention_slide_type_list", New Object() {company_id, company_key})
        ' The cast to DataSet follows the same rules as the other operations: the wrong type
        ' throws and a null reply gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_server_admin_get_attention_slide_type_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the server-admin request without blocking. Only the operation name differs from
        ' the other slide-type Begin methods.
        Return Me.BeginInvoke("fensavo_server_admin_get_attention_slide_type_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_server_admin_get_attention_slide_type_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until this request finishes and throws any fault it returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_server_admin_get_attention_slide_type_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as userState, so overlapping server-admin calls cannot be told apart in
        ' the Completed event.
        Me.fensavo_server_admin_get_attention_slide_type_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_server_admin_get_attention_slide_type_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on the first event-based call and reused for every later one on
        ' this proxy.
        If (Me.fensavo_server_admin_get_attention_slide_type_listOperationCompleted Is Nothing) Then
            Me.fensavo_server_admin_get_attention_slide_type_listOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_attention_slide_type_listOperationCompleted
        End If
        ' The completion is posted back to the context captured when this call started.
        Me.InvokeAsync("fensavo_server_admin_get_attention_slide_type_list", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_attention_slide_type_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_server_admin_get_attention_slide_type_listOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the completion and any error are silently discarded.
        If (Not (Me.fensavo_server_admin_get_attention_slide_type_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are copied unchanged from the base class's event args.
            RaiseEvent fensavo_server_admin_get_attention_slide_type_listCompleted(Me, New fensavo_server_admin_get_attention_slide_type_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another two-parameter DataSet operation with the same argument shape as the slide-type
    ''' operations. Only the name and URI choose what the server returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slides_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slides_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Invoke serializes the two strings in this order. Swapping company_id and company_key in
        ' the array would send each value under the other element name.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slides_list", New Object() {company_id, company_key})
        ' Nothing is checked after the cast, so an empty DataSet from the server reaches the
        ' caller as it is.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slides_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the slides list. The matching End method must receive this IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_attention_slides_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slides_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' This is where failures of the slides-list request surface for Begin/End callers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_attention_slides_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Shorthand overload with a Nothing userState.
        Me.fensavo_get_attention_slides_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slides_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The lazy setup makes the first event-based call on a proxy slightly different from later
        ' ones, but the resulting delegate is the same.
        If (Me.fensavo_get_attention_slides_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slides_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_slides_listOperationCompleted
        End If
        ' The request runs in the background, and the Completed event reports its outcome.
        Me.InvokeAsync("fensavo_get_attention_slides_list", New Object() {company_id, company_key}, Me.fensavo_get_attention_slides_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slides_listOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when nothing is subscribed.
        If (Not (Me.fensavo_get_attention_slides_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base class's results, error, cancellation flag and user state.
            RaiseEvent fensavo_get_attention_slides_listCompleted(Me, New fensavo_get_attention_slides_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slides_list_3_0_N", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slides_list_3_0_N(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A separate server operation from fensavo_get_attention_slides_list, with its own action
        ' URI.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slides_list_3_0_N", New Object() {company_id, company_key})
        ' Same cast and null handling as the unsuffixed slides-list call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slides_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the suffixed slides list. It pairs only with
        ' Endfensavo_get_attention_slides_list_3_0_N.
        Return Me.BeginInvoke("fensavo_get_attention_slides_list_3_0_N", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slides_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the request is still running, then returns or throws its outcome.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_attention_slides_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_attention_slides_list_3_0_NAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slides_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Delegate field separate from the unsuffixed slides-list operation.
        If (Me.fensavo_get_attention_slides_list_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slides_list_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_attention_slides_list_3_0_NOperationCompleted
        End If
        ' The suffix is part of the name string, so it selects the suffixed server operation and
        ' its attribute.
        Me.InvokeAsync("fensavo_get_attention_slides_list_3_0_N", New Object() {company_id, company_key}, Me.fensavo_get_attention_slides_list_3_0_NOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slides_list_3_0_NOperationCompleted(ByVal arg As Object)
        ' A missing handler means the suffixed slides-list reply is lost without notice.
        If (Not (Me.fensavo_get_attention_slides_list_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same values the base class reported.
            RaiseEvent fensavo_get_attention_slides_list_3_0_NCompleted(Me, New fensavo_get_attention_slides_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Slide-show list operation that takes the same company id and key as the list operations
    ''' above it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slide_show_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slide_show_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks the calling thread for the whole round trip.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slide_show_list", New Object() {company_id, company_key})
        ' Returns the reply DataSet, or Nothing if the reply was empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slide_show_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the slide-show list request.
        Return Me.BeginInvoke("fensavo_get_attention_slide_show_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slide_show_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Throws here if the request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_attention_slide_show_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_attention_slide_show_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slide_show_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field is created once and then reused.
        If (Me.fensavo_get_attention_slide_show_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slide_show_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_slide_show_listOperationCompleted
        End If
        ' The completion runs on the captured context and ends up in the slide-show list Completed
        ' event.
        Me.InvokeAsync("fensavo_get_attention_slide_show_list", New Object() {company_id, company_key}, Me.fensavo_get_attention_slide_show_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slide_show_listOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the result is discarded.
        If (Not (Me.fensavo_get_attention_slide_show_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four base-class values are passed on unchanged.
            RaiseEvent fensavo_get_attention_slide_show_listCompleted(Me, New fensavo_get_attention_slide_show_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' slide_show_id is an Integer, so it is serialized as a numeric element after the two strings.
    ''' For example, 7 is sent as a slide_show_id element containing 7.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_attention_slide_show_order_list", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_slide_show_order_list(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer) As System.Data.DataSet
        ' The array holds three items, in the same order as the parameters, so the server receives
        ' company_id, company_key and then slide_show_id.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_slide_show_order_list", New Object() {company_id, company_key, slide_show_id})
        ' Uses the same single-result cast as the two-parameter operations.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_attention_slide_show_order_list(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form needs the same three values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_attention_slide_show_order_list", New Object() {company_id, company_key, slide_show_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_attention_slide_show_order_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult must come from the matching Begin call on this proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_attention_slide_show_order_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer)
        ' Keeps slide_show_id and passes Nothing as userState.
        Me.fensavo_get_attention_slide_show_order_listAsync(company_id, company_key, slide_show_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_attention_slide_show_order_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for the order-list operation.
        If (Me.fensavo_get_attention_slide_show_order_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_slide_show_order_listOperationCompleted = AddressOf Me.Onfensavo_get_attention_slide_show_order_listOperationCompleted
        End If
        ' The array order must match the parameter order of
        ' fensavo_get_attention_slide_show_order_list.
        Me.InvokeAsync("fensavo_get_attention_slide_show_order_list", New Object() {company_id, company_key, slide_show_id}, Me.fensavo_get_attention_slide_show_order_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_attention_slide_show_order_listOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the reply for this slide_show_id is discarded.
        If (Not (Me.fensavo_get_attention_slide_show_order_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the only value that tells the caller which slide_show_id produced this
            ' event, because the event args do not carry the request's arguments.
            RaiseEvent fensavo_get_attention_slide_show_order_listCompleted(Me, New fensavo_get_attention_slide_show_order_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' card_no is an Integer here but a String in the _2_5, _3_0 and _16_1_33 operations. With this
    ''' form a card number such as 0042 can only be sent as 42, while the String forms send the text
    ''' as written, leading zeros included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_order_document", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_document(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer) As System.Data.DataSet
        ' The Integer card_no is boxed into the argument array and written as a number.
        Dim results() As Object = Me.Invoke("fensavo_get_order_document", New Object() {company_id, company_key, card_no})
        ' Same cast to DataSet as every other operation here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_order_document(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes the Integer card_no, matching the blocking call.
        Return Me.BeginInvoke("fensavo_get_order_document", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_order_document(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the order-document request completes and throws its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_order_documentAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_order_documentAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_order_documentAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal userState As Object)
        ' The delegate field is created once per proxy.
        If (Me.fensavo_get_order_documentOperationCompleted Is Nothing) Then
            Me.fensavo_get_order_documentOperationCompleted = AddressOf Me.Onfensavo_get_order_documentOperationCompleted
        End If
        ' The card_no type in this array must stay Integer, matching the method's signature and
        ' the attribute lookup done by name.
        Me.InvokeAsync("fensavo_get_order_document", New Object() {company_id, company_key, card_no}, Me.fensavo_get_order_documentOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_order_documentOperationCompleted(ByVal arg As Object)
        ' A missing handler means the reply is silently dropped.
        If (Not (Me.fensavo_get_order_documentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base-class values are passed through unchanged.
            RaiseEvent fensavo_get_order_documentCompleted(Me, New fensavo_get_order_documentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_order_document_2_5", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_document_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' Sends card_no as text. Unlike the Integer form, an empty string or Nothing can be passed
        ' here, and the proxy does not check it.
        Dim results() As Object = Me.Invoke("fensavo_get_order_document_2_5", New Object() {company_id, company_key, card_no})
        ' Returns the DataSet from the _2_5 operation as it was received.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_order_document_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes a String card_no, matching the blocking call.
        Return Me.BeginInvoke("fensavo_get_order_document_2_5", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_order_document_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult must come from Beginfensavo_get_order_document_2_5.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_order_document_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_order_document_2_5Async(company_id, company_key, card_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_order_document_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' Delegate field separate from the Integer-based order-document operation.
        If (Me.fensavo_get_order_document_2_5OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_document_2_5OperationCompleted = AddressOf Me.Onfensavo_get_order_document_2_5OperationCompleted
        End If
        ' The name string selects the _2_5 server operation and its attribute.
        Me.InvokeAsync("fensavo_get_order_document_2_5", New Object() {company_id, company_key, card_no}, Me.fensavo_get_order_document_2_5OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_order_document_2_5OperationCompleted(ByVal arg As Object)
        ' No handler means no notification of this reply.
        If (Not (Me.fensavo_get_order_document_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed _2_5 event args are built from the base-class values.
            RaiseEvent fensavo_get_order_document_2_5Completed(Me, New fensavo_get_order_document_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_order_document_3_0", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_document_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' A separate server operation from fensavo_get_order_document_2_5 with the same
        ' parameters. The name string selects which one is called.
        Dim results() As Object = Me.Invoke("fensavo_get_order_document_3_0", New Object() {company_id, company_key, card_no})
        ' Returns the _3_0 reply as a DataSet. Its layout depends only on the server.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_order_document_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the _3_0 operation. It pairs only with the _3_0 End method.
        Return Me.BeginInvoke("fensavo_get_order_document_3_0", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_order_document_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the _3_0 request and throws its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_order_document_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        ' Passes Nothing as userState to the full overload.
        Me.fensavo_get_order_document_3_0Async(company_id, company_key, card_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_order_document_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' Lazily creates the _3_0 completion delegate.
        If (Me.fensavo_get_order_document_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_document_3_0OperationCompleted = AddressOf Me.Onfensavo_get_order_document_3_0OperationCompleted
        End If
        ' The card_no text goes out unchanged as the third element.
        Me.InvokeAsync("fensavo_get_order_document_3_0", New Object() {company_id, company_key, card_no}, Me.fensavo_get_order_document_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_order_document_3_0OperationCompleted(ByVal arg As Object)
        ' Without a subscriber the _3_0 reply is discarded.
        If (Not (Me.fensavo_get_order_document_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base-class values are passed through to the _3_0 Completed event.
            RaiseEvent fensavo_get_order_document_3_0Completed(Me, New fensavo_get_order_document_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same three String arguments as the _3_0 operation and differs only in the name and
    ''' action URI.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_order_document_16_1_33", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_document_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' Holds the calling thread for the whole round trip and throws any SOAP fault directly to
        ' the caller.
        Dim results() As Object = Me.Invoke("fensavo_get_order_document_16_1_33", New Object() {company_id, company_key, card_no})
        ' Same single-result cast as the other order-document operations.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
