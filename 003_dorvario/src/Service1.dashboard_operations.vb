' Client-side SOAP bindings on the Service1 proxy, which derives from SoapHttpClientProtocol, for
' a set of remote dashboard, machine and activity operations. Each operation offers up to three
' routes: a blocking method that calls Invoke and casts element 0 of the returned array, a
' Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async pair over InvokeAsync.
' The Begin and Async members pass the blocking method's name as a string, so the base class takes
' the SOAP action, namespaces and parameter layout from the attribute on that blocking method. On
' the event path, a per-operation callback field is created on first use and routes completion to
' a private handler, which raises the matching Completed event. Every request sends company_id and
' company_key first, then the operation's own arguments in declaration order.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_dashboard_objects", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_dashboard_objects(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Invoke finds the method named by this string on the class and uses its attribute and
            ' signature to build the request, so the string must match this function's name and
            ' the array must list values in parameter order. In the wrapped literal style each
            ' parameter name becomes a child element name, so renaming a parameter changes what
            ' the server receives. A SOAP fault surfaces here as a SoapException and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_delete_dashboard_objects", New Object() {company_id, company_key, record_no})
            ' Invoke places the return value at index 0, followed by any out parameters; this
            ' operation has none. If the response has no result element, the element is Nothing
            ' and the caller gets Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_dashboard_objects(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passing the blocking method's name lets the same attribute metadata drive this
            ' request. The returned IAsyncResult must later go to the matching End method, and
            ' asyncState comes back through its AsyncState property.
            Return Me.BeginInvoke("fensavo_delete_dashboard_objects", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_dashboard_objects(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the request if it has not finished yet, and rethrows any fault
            ' or transport error raised during the call, so errors from a Begin call appear here
            ' rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboard_objectsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' With Nothing as userState, the completion handler sees Nothing in UserState, so it
            ' cannot tell this call apart from other pending calls of the same operation.
            Me.fensavo_delete_dashboard_objectsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboard_objectsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The SendOrPostCallback is built once per proxy instance and cached in this field, so
            ' later calls reuse one delegate instead of allocating a new one each time.
            If (Me.fensavo_delete_dashboard_objectsOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance, so completions of this
                ' operation come back to this proxy's own event.
                Me.fensavo_delete_dashboard_objectsOperationCompleted = AddressOf Me.Onfensavo_delete_dashboard_objectsOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. The handler therefore
            ' runs on the starting thread when that thread has a context, such as a Windows Forms
            ' UI thread, and on a pool thread otherwise. A non-null userState must differ from the
            ' state of every call still pending on this proxy, or the base class rejects the call.
            Me.InvokeAsync("fensavo_delete_dashboard_objects", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_dashboard_objectsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives typed as Object because SendOrPostCallback takes one. The cast
        ''' below relies on InvokeAsync passing an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_delete_dashboard_objectsOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, Is binds tighter than Not, so this reads as Not ((field) Is
            ' Nothing). The hidden backing field of the Completed event is Nothing while no
            ' handler is attached. The wrapper is built only when someone listens, and the result
            ' of an unobserved call, including any error, is dropped.
            If (Not (Me.fensavo_delete_dashboard_objectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' argument type. Subscribers should check Error and Cancelled before using the
                ' result, since a failed call carries no valid DataSet.
                RaiseEvent fensavo_delete_dashboard_objectsCompleted(Me, New fensavo_delete_dashboard_objectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_available_dashboard_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_dashboard_list(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Order is company_id, company_key, username. Swapping two String entries would still
            ' compile and serialize, but the server would read each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_get_available_dashboard_list", New Object() {company_id, company_key, username})
            ' The DataSet is rebuilt on the client from the schema and rows in the response. Edits
            ' to it stay local until they are sent through another call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_available_dashboard_list(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may be Nothing when the caller polls IsCompleted or waits on
            ' AsyncWaitHandle instead. End must still be called to collect the result or the
            ' error.
            Return Me.BeginInvoke("fensavo_get_available_dashboard_list", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_available_dashboard_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The cast below assumes asyncResult came from the matching Begin method. A result
            ' from an operation that returns Boolean or Integer would make it throw
            ' InvalidCastException, because neither converts to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_dashboard_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_get_available_dashboard_listAsync(company_id, company_key, username, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_dashboard_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so the delegate wired here only raises
            ' this operation's Completed event.
            If (Me.fensavo_get_available_dashboard_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_dashboard_listOperationCompleted = AddressOf Me.Onfensavo_get_available_dashboard_listOperationCompleted
            End If
            ' Argument values are copied into the array when this line runs, so later
            ' reassignments of the caller's variables do not affect the request in flight.
            Me.InvokeAsync("fensavo_get_available_dashboard_list", New Object() {company_id, company_key, username}, Me.fensavo_get_available_dashboard_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_available_dashboard_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_available_dashboard_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync with its
                ' userState. UserState is the object given to the four-argument overload, or
                ' Nothing when the three-argument overload was used.
                RaiseEvent fensavo_get_available_dashboard_listCompleted(Me, New fensavo_get_available_dashboard_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean) As Boolean
            ' The seven values follow the parameter order. record_no goes out as an XML int and
            ' for_all_users as an XML boolean; the rest are strings.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard", New Object() {company_id, company_key, record_no, username, name, description, for_all_users})
            ' CType unboxes the Boolean. Under Option Strict Off, a Nothing element converts to
            ' False, so a missing result looks the same as the server answering False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback passed here runs on a pool thread when the response arrives, not on the
            ' thread that called Begin. It should call the End method to finish the exchange.
            Return Me.BeginInvoke("fensavo_update_dashboard", New Object() {company_id, company_key, record_no, username, name, description, for_all_users}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_dashboard(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False conversion applies on this path, for a response without a
            ' result element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean)
            Me.fensavo_update_dashboardAsync(company_id, company_key, record_no, username, name, description, for_all_users, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_dashboardOperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboardOperationCompleted = AddressOf Me.Onfensavo_update_dashboardOperationCompleted
            End If
            ' When the request ends, the cached callback receives an InvokeCompletedEventArgs
            ' whose Results array holds the Boolean at index 0.
            Me.InvokeAsync("fensavo_update_dashboard", New Object() {company_id, company_key, record_no, username, name, description, for_all_users}, Me.fensavo_update_dashboardOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_dashboardOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_dashboardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument wraps that same Results array, so the value a subscriber
                ' reads is element 0 of it.
                RaiseEvent fensavo_update_dashboardCompleted(Me, New fensavo_update_dashboardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_dashboard", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String) As System.Data.DataSet
            ' Besides record_no, this request also sends username, placed after it. Each value is
            ' bound positionally to the parameter whose name forms its element, so the array order
            ' must track the signature.
            Dim results() As Object = Me.Invoke("fensavo_delete_dashboard", New Object() {company_id, company_key, record_no, username})
            ' The returned DataSet holds whatever tables the server put in the response, which may
            ' be none. Callers should test Tables.Count before indexing into it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four data values plus callback and state. BeginInvoke returns at once, and the
            ' request proceeds without blocking the caller.
            Return Me.BeginInvoke("fensavo_delete_dashboard", New Object() {company_id, company_key, record_no, username}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_dashboard(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Each IAsyncResult should be passed to End only once. The DataSet is read from the
            ' completed call tied to that result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.fensavo_delete_dashboardAsync(company_id, company_key, record_no, username, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_delete_dashboardOperationCompleted Is Nothing) Then
                Me.fensavo_delete_dashboardOperationCompleted = AddressOf Me.Onfensavo_delete_dashboardOperationCompleted
            End If
            ' Only one delegate per operation exists per proxy, yet several deletes can be pending
            ' at once. Each completion is told apart only by its userState.
            Me.InvokeAsync("fensavo_delete_dashboard", New Object() {company_id, company_key, record_no, username}, Me.fensavo_delete_dashboardOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_dashboardOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_dashboardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires once for each finished request. Responses can arrive in any
                ' order, so handlers match a completion to its request through e.UserState.
                RaiseEvent fensavo_delete_dashboardCompleted(Me, New fensavo_delete_dashboardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_sf0_16_1_10", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_sf0_16_1_10(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal machine_id As String) As System.Data.DataSet
            ' The dates travel as plain strings, so the client performs no culture or format
            ' conversion. The text the caller passes is exactly the text the server parses.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_sf0_16_1_10", New Object() {company_id, company_key, start_date, stop_date, type, machine_id})
            ' The cast to DataSet is a reference conversion. If the server sends a different type,
            ' it throws InvalidCastException here rather than returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_internal_activity_sf0_16_1_10(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six strings precede callback and state. Because every value is a String, a
            ' misordered pair such as the two dates would not be caught by type checking.
            Return Me.BeginInvoke("fensavo_get_internal_activity_sf0_16_1_10", New Object() {company_id, company_key, start_date, stop_date, type, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_internal_activity_sf0_16_1_10(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is unpacked just as in the blocking call, after EndInvoke has rethrown
            ' any error from the request.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_sf0_16_1_10Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal machine_id As String)
            ' Supplies Nothing as userState to the seven-argument overload.
            Me.fensavo_get_internal_activity_sf0_16_1_10Async(company_id, company_key, start_date, stop_date, type, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_sf0_16_1_10Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_sf0_16_1_10OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_sf0_16_1_10OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_sf0_16_1_10OperationCompleted
            End If
            ' The state object travels with the request and returns unchanged in the completion
            ' arguments, which lets callers tie a result to the query that produced it.
            Me.InvokeAsync("fensavo_get_internal_activity_sf0_16_1_10", New Object() {company_id, company_key, start_date, stop_date, type, machine_id}, Me.fensavo_get_internal_activity_sf0_16_1_10OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_sf0_16_1_10OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_sf0_16_1_10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler attached after the request started still receives this event, because
                ' the backing field is checked only when the completion runs.
                RaiseEvent fensavo_get_internal_activity_sf0_16_1_10Completed(Me, New fensavo_get_internal_activity_sf0_16_1_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_dashboard_links", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_dashboard_links(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer) As System.Data.DataSet
            ' dashboard_id and dashboard_object_id are both Integer, so the compiler cannot catch
            ' them being swapped in the array. Each value is bound to the element named after the
            ' parameter in its position.
            Dim results() As Object = Me.Invoke("fensavo_delete_dashboard_links", New Object() {company_id, company_key, dashboard_id, dashboard_object_id})
            ' The reply to this delete is a DataSet rather than a flag, so any success indication
            ' is inside its tables, as laid out by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_dashboard_links(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End must both come from the links operation. The End method casts to
            ' DataSet, and the Begin call's name string selects which server operation runs.
            Return Me.BeginInvoke("fensavo_delete_dashboard_links", New Object() {company_id, company_key, dashboard_id, dashboard_object_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_dashboard_links(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboard_linksAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer)
            ' Forwards with Nothing as the state object, so the completion cannot be matched to
            ' one call among several pending ones.
            Me.fensavo_delete_dashboard_linksAsync(company_id, company_key, dashboard_id, dashboard_object_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_dashboard_linksAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_dashboard_linksOperationCompleted Is Nothing) Then
                Me.fensavo_delete_dashboard_linksOperationCompleted = AddressOf Me.Onfensavo_delete_dashboard_linksOperationCompleted
            End If
            ' The two identifiers are boxed into the array as Integer, and the serializer writes
            ' them as XML int elements.
            Me.InvokeAsync("fensavo_delete_dashboard_links", New Object() {company_id, company_key, dashboard_id, dashboard_object_id}, Me.fensavo_delete_dashboard_linksOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_dashboard_linksOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_dashboard_linksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument exposes the DataSet taken from Results. Its Error property
                ' carries any SoapException or WebException from the request.
                RaiseEvent fensavo_delete_dashboard_linksCompleted(Me, New fensavo_delete_dashboard_linksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dashboard_objects_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dashboard_objects_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company pair is sent, so the wrapped request holds just two child elements.
            Dim results() As Object = Me.Invoke("fensavo_get_dashboard_objects_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_dashboard_objects_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The state object supplied here is what the caller's callback reads back through
            ' AsyncState.
            Return Me.BeginInvoke("fensavo_get_dashboard_objects_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_dashboard_objects_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_dashboard_objects_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' This operation has only two data arguments, so the short overload forwards them to
            ' the three-argument overload along with Nothing.
            Me.fensavo_get_dashboard_objects_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_dashboard_objects_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_dashboard_objects_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_dashboard_objects_listOperationCompleted = AddressOf Me.Onfensavo_get_dashboard_objects_listOperationCompleted
            End If
            ' The result arrives through the Completed event, not as a return value; nothing in
            ' this method waits for it.
            Me.InvokeAsync("fensavo_get_dashboard_objects_list", New Object() {company_id, company_key}, Me.fensavo_get_dashboard_objects_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dashboard_objects_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_dashboard_objects_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event subscribers run on the context captured when the Async call began, so on a
                ' UI thread they can update controls directly.
                RaiseEvent fensavo_get_dashboard_objects_listCompleted(Me, New fensavo_get_dashboard_objects_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_dashboard_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_dashboard_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal settings As String, ByVal username As String, ByVal settings_exist As Boolean) As Boolean
            ' settings is sent as one string element, so any markup inside it is escaped as XML
            ' text rather than sent as nested elements. settings_exist travels as a boolean after
            ' username.
            Dim results() As Object = Me.Invoke("fensavo_save_dashboard_settings", New Object() {company_id, company_key, dashboard_id, settings, username, settings_exist})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_dashboard_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal settings As String, ByVal username As String, ByVal settings_exist As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The six data values keep the same positions as in the blocking call, and then come
            ' callback and asyncState.
            Return Me.BeginInvoke("fensavo_save_dashboard_settings", New Object() {company_id, company_key, dashboard_id, settings, username, settings_exist}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_dashboard_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking call, a missing result element yields False here, which looks the
            ' same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_dashboard_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal settings As String, ByVal username As String, ByVal settings_exist As Boolean)
            ' Forwards with Nothing as userState.
            Me.fensavo_save_dashboard_settingsAsync(company_id, company_key, dashboard_id, settings, username, settings_exist, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_dashboard_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal settings As String, ByVal username As String, ByVal settings_exist As Boolean, ByVal userState As Object)
            If (Me.fensavo_save_dashboard_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_save_dashboard_settingsOperationCompleted = AddressOf Me.Onfensavo_save_dashboard_settingsOperationCompleted
            End If
            ' Overlapping saves on one proxy each need their own non-null userState, or all use
            ' Nothing. Two pending calls with the same non-null state object are refused by the
            ' base class.
            Me.InvokeAsync("fensavo_save_dashboard_settings", New Object() {company_id, company_key, dashboard_id, settings, username, settings_exist}, Me.fensavo_save_dashboard_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_dashboard_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_dashboard_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean from Results index 0 reaches subscribers through the typed argument.
                RaiseEvent fensavo_save_dashboard_settingsCompleted(Me, New fensavo_save_dashboard_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dashboard_object_usage_count", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dashboard_object_usage_count(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer) As Integer
            ' object_id is the only operation-specific value, sent as an XML int after the company
            ' pair.
            Dim results() As Object = Me.Invoke("fensavo_get_dashboard_object_usage_count", New Object() {company_id, company_key, object_id})
            ' CType unboxes the Integer. Under Option Strict Off, a Nothing element becomes 0,
            ' which reads the same as a usage count of zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_dashboard_object_usage_count(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_dashboard_object_usage_count", New Object() {company_id, company_key, object_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_dashboard_object_usage_count(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A result from a Begin call that returns a DataSet would throw InvalidCastException
            ' here, because a DataSet cannot convert to Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_dashboard_object_usage_countAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_dashboard_object_usage_countAsync(company_id, company_key, object_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_dashboard_object_usage_countAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_dashboard_object_usage_countOperationCompleted Is Nothing) Then
                Me.fensavo_get_dashboard_object_usage_countOperationCompleted = AddressOf Me.Onfensavo_get_dashboard_object_usage_countOperationCompleted
            End If
            ' The Integer count comes back in Results index 0 of the completion arguments once the
            ' request finishes.
            Me.InvokeAsync("fensavo_get_dashboard_object_usage_count", New Object() {company_id, company_key, object_id}, Me.fensavo_get_dashboard_object_usage_countOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dashboard_object_usage_countOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_dashboard_object_usage_countCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_dashboard_object_usage_countCompleted(Me, New fensavo_get_dashboard_object_usage_countCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_16_1_13", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal only_active As Boolean) As System.Data.DataSet
            ' Eleven values: the company pair, four from/to string pairs, and only_active last.
            ' Each pair occupies consecutive positions, so inserting a parameter shifts every
            ' later binding.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_16_1_13", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, only_active})
            ' The filtered machine rows come back as a DataSet built from the response schema.
            ' Column names and types are whatever the server declares.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machines_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal only_active As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array here must match the blocking call entry for entry, because the
            ' base class maps it onto that method's signature.
            Return Me.BeginInvoke("fensavo_get_machines_16_1_13", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, only_active}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machines_16_1_13(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows failures from the request before this cast runs, so a DataSet
            ' here means the call completed without a fault.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal only_active As Boolean)
            ' The twelve-argument overload receives Nothing as the state object.
            Me.fensavo_get_machines_16_1_13Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, only_active, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal only_active As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_machines_16_1_13OperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_16_1_13OperationCompleted = AddressOf Me.Onfensavo_get_machines_16_1_13OperationCompleted
            End If
            ' The array is the same eleven-value list as in the other routes, and userState rides
            ' alongside it without being sent to the server.
            Me.InvokeAsync("fensavo_get_machines_16_1_13", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, only_active}, Me.fensavo_get_machines_16_1_13OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machines_16_1_13OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machines_16_1_13CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the DataSet through the typed argument built from Results.
                RaiseEvent fensavo_get_machines_16_1_13Completed(Me, New fensavo_get_machines_16_1_13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_fenbenix_test_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_fenbenix_test_overview(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal criteria As Integer) As System.Data.DataSet
            ' criteria is the only Integer here and sits last, after machine_id and the two date
            ' strings.
            Dim results() As Object = Me.Invoke("fensavo_get_fenbenix_test_overview", New Object() {company_id, company_key, machine_id, from_date, to_date, criteria})
            ' Like the other DataSet operations, the result is Nothing when the response lacks a
            ' result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_fenbenix_test_overview(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal criteria As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six data values precede callback and state. The operation name string must match the
            ' blocking method above for the base class to find its metadata.
            Return Me.BeginInvoke("fensavo_get_fenbenix_test_overview", New Object() {company_id, company_key, machine_id, from_date, to_date, criteria}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_fenbenix_test_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast to DataSet throws InvalidCastException if asyncResult came from a Begin
            ' method of an operation with a different return type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_fenbenix_test_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal criteria As Integer)
            ' The six-argument form passes Nothing as userState to the seven-argument overload, so
            ' the completion carries no caller state.
            Me.fensavo_get_fenbenix_test_overviewAsync(company_id, company_key, machine_id, from_date, to_date, criteria, Nothing)
        End Sub
        
    End Class
    
End Namespace
