Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function Beginfensavo_get_assigned_part_per_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name passed here selects the SOAP method metadata by name, so it must match the
        ' synchronous method carrying the SoapDocumentMethodAttribute. The argument array must
        ' list the parameters in the same order as that method's signature. The returned
        ' IAsyncResult must later be passed to Endfensavo_get_assigned_part_per_machine to collect
        ' the result.
        Return Me.BeginInvoke("fensavo_get_assigned_part_per_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_assigned_part_per_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits until the call begun by Beginfensavo_get_assigned_part_per_machine has
        ' finished. If that call failed, with a SOAP fault or a transport error, it rethrows the
        ' failure here rather than in the callback. Otherwise it returns the deserialized response
        ' elements.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' In a wrapped literal response the return value is the first element, so index 0 holds
        ' the DataSet. CType of Nothing yields Nothing, so an absent result reaches the caller as
        ' Nothing rather than as an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_assigned_part_per_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with a Nothing userState. The completion event then reports UserState as
        ' Nothing, so concurrent calls started through this overload cannot be told apart by it.
        Me.fensavo_get_assigned_part_per_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_assigned_part_per_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The completion delegate is built only on the first event-based call for this operation
        ' and kept in this field. Every later call on the same proxy reuses that one instance.
        If (Me.fensavo_get_assigned_part_per_machineOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below. InvokeAsync calls it with the completion
            ' arguments of this operation once the reply, an error or a cancellation is known.
            Me.fensavo_get_assigned_part_per_machineOperationCompleted = AddressOf Me.Onfensavo_get_assigned_part_per_machineOperationCompleted
        End If
        ' Errors from the remote call are not thrown from this method. They come back later in the
        ' Error property of the completion arguments, so this Sub returns normally even when the
        ' server is unreachable.
        Me.InvokeAsync("fensavo_get_assigned_part_per_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_assigned_part_per_machineOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished event-based call. It converts the library's general
    ''' InvokeCompletedEventArgs into the event-argument type belonging to this operation before any
    ''' handler sees them.
    ''' </summary>
    Private Sub Onfensavo_get_assigned_part_per_machineOperationCompleted(ByVal arg As Object)
        ' fensavo_get_assigned_part_per_machineCompletedEvent is the hidden delegate field that VB
        ' generates for the event. Not applies after Is, so the test means "a handler is
        ' attached". With no handler, the result is dropped without building any arguments.
        If (Not (Me.fensavo_get_assigned_part_per_machineCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback is a SendOrPostCallback.
            ' InvokeAsync passes an InvokeCompletedEventArgs, so this cast holds for calls started
            ' by the overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the whole response array, not only element 0. It is passed along with any
            ' Error, the Cancelled flag and the userState that was given to the Async call.
            RaiseEvent fensavo_get_assigned_part_per_machineCompleted(Me, New fensavo_get_assigned_part_per_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_assembly_instructions_2", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_assembly_instructions_2(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet) As System.Data.DataSet
        ' Blocks the calling thread until the server replies. A SOAP fault surfaces here as a
        ' SoapException and a network failure as a WebException, and neither is caught by this
        ' method.
        Dim results() As Object = Me.Invoke("fensavo_update_assembly_instructions_2", New Object() {company_id, company_key, part_no, instructions})
        ' Element 0 is the DataSet that the server sends back. The instructions DataSet passed in
        ' is only serialized into the request, and this method does not change or return it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_assembly_instructions_2(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' part_no is declared Integer here, while the article operations below declare it String.
        ' Each argument is written with the XML type of its declared .NET type, so changing a
        ' parameter type changes the request the server receives.
        Return Me.BeginInvoke("fensavo_update_assembly_instructions_2", New Object() {company_id, company_key, part_no, instructions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_assembly_instructions_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any failure of the update started by Beginfensavo_update_assembly_instructions_2 is
        ' thrown here. A callback that skips this call never learns whether the update succeeded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_assembly_instructions_2Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet)
        ' Delegates to the five-parameter overload, which owns the delegate setup. Changes to
        ' completion handling therefore belong there.
        Me.fensavo_update_assembly_instructions_2Async(company_id, company_key, part_no, instructions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_assembly_instructions_2Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_update_assembly_instructions_2OperationCompleted Is Nothing) Then
            Me.fensavo_update_assembly_instructions_2OperationCompleted = AddressOf Me.Onfensavo_update_assembly_instructions_2OperationCompleted
        End If
        ' The instructions DataSet is held by reference in the argument array until the request
        ' body is written. Changing it while the call is pending can change what is sent.
        Me.InvokeAsync("fensavo_update_assembly_instructions_2", New Object() {company_id, company_key, part_no, instructions}, Me.fensavo_update_assembly_instructions_2OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_assembly_instructions_2OperationCompleted(ByVal arg As Object)
        ' Without a handler, even an Error from the update is discarded at this point, so a failed
        ' update started through the Async overloads leaves no trace.
        If (Not (Me.fensavo_update_assembly_instructions_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when CancelAsync was called with this call's userState. Handlers
            ' should check Error and Cancelled before reading the returned DataSet.
            RaiseEvent fensavo_update_assembly_instructions_2Completed(Me, New fensavo_update_assembly_instructions_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_assembly_articles", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Worked example: with part_no "1200" and record_no 3, the request holds one wrapper
        ' element named after the operation. Inside it, part_no is sent as the text 1200 and
        ' record_no as the integer 3, in signature order after the company pair.
        Dim results() As Object = Me.Invoke("fensavo_update_assembly_articles", New Object() {company_id, company_key, part_no, part_description, record_no})
        ' The proxy performs no validation of its own. Empty strings or a zero record_no are
        ' passed through unchanged, and any rejection comes back from the server as a SOAP fault.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback given here runs on a background thread when the reply arrives, not through
        ' a captured synchronization context. It must call Endfensavo_update_assembly_articles to
        ' get the DataSet or the error.
        Return Me.BeginInvoke("fensavo_update_assembly_articles", New Object() {company_id, company_key, part_no, part_description, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_assembly_articles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal record_no As Integer)
        ' Forwards all five values with Nothing as userState, leaving the six-parameter overload
        ' as the single place that starts this call.
        Me.fensavo_update_assembly_articlesAsync(company_id, company_key, part_no, part_description, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Checked on every call. Once set, the field keeps the same delegate for the life of the
        ' proxy instance.
        If (Me.fensavo_update_assembly_articlesOperationCompleted Is Nothing) Then
            Me.fensavo_update_assembly_articlesOperationCompleted = AddressOf Me.Onfensavo_update_assembly_articlesOperationCompleted
        End If
        ' Caller code runs on; the result arrives only through
        ' fensavo_update_assembly_articlesCompleted, raised through the synchronization context
        ' captured at this call.
        Me.InvokeAsync("fensavo_update_assembly_articles", New Object() {company_id, company_key, part_no, part_description, record_no}, Me.fensavo_update_assembly_articlesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_assembly_articlesOperationCompleted(ByVal arg As Object)
        ' A handler attached only after the call has completed misses this result. Nothing is
        ' stored for later delivery.
        If (Not (Me.fensavo_update_assembly_articlesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry the full response array together with Error, Cancelled and
            ' UserState. This is the end of the event-based path for the article update.
            RaiseEvent fensavo_update_assembly_articlesCompleted(Me, New fensavo_update_assembly_articlesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_assembly_articles", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String) As System.Data.DataSet
        ' Sends only the company pair, part_no and part_description. Unlike
        ' fensavo_update_assembly_articles, no record number goes with the request.
        Dim results() As Object = Me.Invoke("fensavo_create_assembly_articles", New Object() {company_id, company_key, part_no, part_description})
        ' CType throws InvalidCastException only if element 0 is something other than a DataSet. A
        ' missing element becomes Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries the same four arguments as the blocking call, followed by the callback and
        ' asyncState. The asyncState comes back unchanged in the IAsyncResult's AsyncState.
        Return Me.BeginInvoke("fensavo_create_assembly_articles", New Object() {company_id, company_key, part_no, part_description}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_assembly_articles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reached only after EndInvoke has returned normally, so a Nothing here comes from the
        ' response content, not from a failed call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String)
        Me.fensavo_create_assembly_articlesAsync(company_id, company_key, part_no, part_description, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_description As String, ByVal userState As Object)
        If (Me.fensavo_create_assembly_articlesOperationCompleted Is Nothing) Then
            Me.fensavo_create_assembly_articlesOperationCompleted = AddressOf Me.Onfensavo_create_assembly_articlesOperationCompleted
        End If
        ' The four arguments must keep the order of the blocking fensavo_create_assembly_articles.
        ' Array position i is serialized under the name of the method's i-th parameter, so a
        ' reordered array sends values under the wrong element names.
        Me.InvokeAsync("fensavo_create_assembly_articles", New Object() {company_id, company_key, part_no, part_description}, Me.fensavo_create_assembly_articlesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_assembly_articlesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_assembly_articlesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The create result reaches handlers only through this event. With no handler
            ' attached, the guard above discards it.
            RaiseEvent fensavo_create_assembly_articlesCompleted(Me, New fensavo_create_assembly_articlesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_assembly_articles", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String) As System.Data.DataSet
        ' record_no is a String here, whereas the OPC action item delete below takes an Integer.
        ' The value goes out as text exactly as given, with no parsing or range check by the
        ' proxy.
        Dim results() As Object = Me.Invoke("fensavo_delete_assembly_articles", New Object() {company_id, company_key, record_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking delete. Because record_no is a String, a
        ' numeric id must be converted by the caller first.
        Return Me.BeginInvoke("fensavo_delete_assembly_articles", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_assembly_articles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A SOAP fault from the delete is thrown by EndInvoke on the line above, so reaching this
        ' line means the server replied normally.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_delete_assembly_articlesAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal userState As Object)
        If (Me.fensavo_delete_assembly_articlesOperationCompleted Is Nothing) Then
            Me.fensavo_delete_assembly_articlesOperationCompleted = AddressOf Me.Onfensavo_delete_assembly_articlesOperationCompleted
        End If
        ' A delete started this way gives no result to the caller unless a handler is attached to
        ' fensavo_delete_assembly_articlesCompleted before the call completes.
        Me.InvokeAsync("fensavo_delete_assembly_articles", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_assembly_articlesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_assembly_articlesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_assembly_articlesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the delete-specific event
            ' arguments in that order.
            RaiseEvent fensavo_delete_assembly_articlesCompleted(Me, New fensavo_delete_assembly_articlesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_assembly_articles", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_assembly_articles(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The company pair is the whole request. No filter or paging value is sent, so the
        ' returned DataSet holds whatever the server returns for that company.
        Dim results() As Object = Me.Invoke("fensavo_get_assembly_articles", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_assembly_articles(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin and End for this read follow the same pairing as the other operations. Each
        ' IAsyncResult from here is consumed by exactly one Endfensavo_get_assembly_articles call.
        Return Me.BeginInvoke("fensavo_get_assembly_articles", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_assembly_articles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_assembly_articlesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_assembly_articlesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_assembly_articlesOperationCompleted Is Nothing) Then
            Me.fensavo_get_assembly_articlesOperationCompleted = AddressOf Me.Onfensavo_get_assembly_articlesOperationCompleted
        End If
        ' Two-element array. The cached fensavo_get_assembly_articlesOperationCompleted delegate
        ' routes the outcome to the handler below.
        Me.InvokeAsync("fensavo_get_assembly_articles", New Object() {company_id, company_key}, Me.fensavo_get_assembly_articlesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_assembly_articlesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_assembly_articlesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned article DataSet travels inside Results, and is Nothing when the call
            ' failed, so Error should be checked first.
            RaiseEvent fensavo_get_assembly_articlesCompleted(Me, New fensavo_get_assembly_articlesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_assembly_part_is_assigned", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_assembly_part_is_assigned(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As Boolean
        ' Returns a Boolean answer for one part_no instead of a DataSet. The part_no is sent as
        ' text, matching the String type used by the article operations.
        Dim results() As Object = Me.Invoke("fensavo_assembly_part_is_assigned", New Object() {company_id, company_key, part_no})
        ' CType of a Nothing element to Boolean yields False in VB, so a missing value reads as
        ' False rather than raising an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_assembly_part_is_assigned(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments in the same order, then the callback and asyncState.
        Return Me.BeginInvoke("fensavo_assembly_part_is_assigned", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_assembly_part_is_assigned(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A failed call throws from EndInvoke on the line above, so a False returned here comes
        ' from the response, never from an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_assembly_part_is_assignedAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_assembly_part_is_assignedAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_assembly_part_is_assignedAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        If (Me.fensavo_assembly_part_is_assignedOperationCompleted Is Nothing) Then
            Me.fensavo_assembly_part_is_assignedOperationCompleted = AddressOf Me.Onfensavo_assembly_part_is_assignedOperationCompleted
        End If
        ' Three-element array matching the blocking method's parameters. The Boolean answer
        ' arrives later through the completion event.
        Me.InvokeAsync("fensavo_assembly_part_is_assigned", New Object() {company_id, company_key, part_no}, Me.fensavo_assembly_part_is_assignedOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_assembly_part_is_assignedOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_assembly_part_is_assignedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean sits inside Results only when the call succeeded. After a failure or
            ' cancellation, Results is Nothing and Error or Cancelled explains why.
            RaiseEvent fensavo_assembly_part_is_assignedCompleted(Me, New fensavo_assembly_part_is_assignedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_process_values_sorted", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_values_sorted(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' No sort key or order is sent, only the company pair, so any ordering of the returned
        ' rows is decided by the server.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_sorted", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_process_values_sorted(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two arguments plus callback and asyncState, mirroring the blocking call.
        Return Me.BeginInvoke("fensavo_get_process_values_sorted", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_process_values_sorted(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is returned as deserialized from the response. The proxy does not re-sort or
        ' check the rows.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_process_values_sortedAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_process_values_sortedAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_process_values_sortedAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_process_values_sortedOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_sortedOperationCompleted = AddressOf Me.Onfensavo_get_process_values_sortedOperationCompleted
        End If
        ' The completion for this read is delivered by the handler below, through the cached
        ' delegate set just above.
        Me.InvokeAsync("fensavo_get_process_values_sorted", New Object() {company_id, company_key}, Me.fensavo_get_process_values_sortedOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_values_sortedOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_process_values_sortedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the process-value DataSet only through this event, inside Results.
            RaiseEvent fensavo_get_process_values_sortedCompleted(Me, New fensavo_get_process_values_sortedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_machine_opc_action_item_list", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_opc_action_item_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The company pair is the whole request. No machine_id is sent, in contrast to
        ' fensavo_get_assigned_part_per_machine, so any per-machine grouping must come from the
        ' returned DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_opc_action_item_list", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_machine_opc_action_item_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments as the blocking call. The caller must later pass the returned
        ' IAsyncResult to the End method below.
        Return Me.BeginInvoke("fensavo_get_machine_opc_action_item_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_machine_opc_action_item_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_opc_action_item_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_machine_opc_action_item_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_opc_action_item_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_opc_action_item_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_opc_action_item_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_opc_action_item_listOperationCompleted
        End If
        ' Two-element array. An error here is reported only in the Error property of the event
        ' arguments.
        Me.InvokeAsync("fensavo_get_machine_opc_action_item_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_opc_action_item_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_opc_action_item_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_opc_action_item_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The action-item DataSet reaches handlers only through this event.
            RaiseEvent fensavo_get_machine_opc_action_item_listCompleted(Me, New fensavo_get_machine_opc_action_item_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_machine_opc_action_item", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' Worked example: record_no 42 is sent as the integer element 42 after the company pair.
        ' The first element of the reply becomes the Boolean result.
        Dim results() As Object = Me.Invoke("fensavo_delete_machine_opc_action_item", New Object() {company_id, company_key, record_no})
        ' A Nothing element converts to False, which callers cannot distinguish from an explicit
        ' False reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' record_no is an Integer here, so it cannot be passed through unchanged from the
        ' String-typed fensavo_delete_assembly_articles call.
        Return Me.BeginInvoke("fensavo_delete_machine_opc_action_item", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_machine_opc_action_item(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reached only when EndInvoke did not throw, so the Boolean comes from a completed reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_delete_machine_opc_action_itemAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_machine_opc_action_itemOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machine_opc_action_itemOperationCompleted = AddressOf Me.Onfensavo_delete_machine_opc_action_itemOperationCompleted
        End If
        ' Same three-element order as the blocking delete. The Boolean comes back through the
        ' completion event, not from this Sub.
        Me.InvokeAsync("fensavo_delete_machine_opc_action_item", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_opc_action_itemOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_machine_opc_action_itemOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_machine_opc_action_itemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The delete outcome is available to handlers only here. Results is Nothing when Error
            ' is set.
            RaiseEvent fensavo_delete_machine_opc_action_itemCompleted(Me, New fensavo_delete_machine_opc_action_itemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_machine_opc_action_item", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer) As System.Data.DataSet
        ' Nine arguments in signature order. record_no, opc_action_link, opc_item_link,
        ' execution_order and delay_ms go as integers, while machine_id and set_value go as text,
        ' so set_value keeps whatever string form the caller gives it.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_opc_action_item", New Object() {company_id, company_key, record_no, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms})
        ' The reply to the update is the DataSet at index 0. The proxy does not compare it with
        ' the values sent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_machine_opc_action_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must match the blocking call's in content and order. Swapping execution_order
        ' and delay_ms would still compile, since both are Integer, but would silently send each
        ' value under the other's element name.
        Return Me.BeginInvoke("fensavo_update_machine_opc_action_item", New Object() {company_id, company_key, record_no, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_machine_opc_action_item(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reached only after EndInvoke returns normally, so this DataSet is the server's reply to
        ' the update.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer)
        ' Forwards all nine values with Nothing as userState.
        Me.fensavo_update_machine_opc_action_itemAsync(company_id, company_key, record_no, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_machine_opc_action_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal opc_action_link As Integer, ByVal machine_id As String, ByVal opc_item_link As Integer, ByVal set_value As String, ByVal execution_order As Integer, ByVal delay_ms As Integer, ByVal userState As Object)
        If (Me.fensavo_update_machine_opc_action_itemOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_opc_action_itemOperationCompleted = AddressOf Me.Onfensavo_update_machine_opc_action_itemOperationCompleted
        End If
        ' When several updates run at once through this overload, distinct userState values are
        ' the only way handlers can match each completion to its call.
        Me.InvokeAsync("fensavo_update_machine_opc_action_item", New Object() {company_id, company_key, record_no, opc_action_link, machine_id, opc_item_link, set_value, execution_order, delay_ms}, Me.fensavo_update_machine_opc_action_itemOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_machine_opc_action_itemOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the reply and any Error of the update are dropped here.
        If (Not (Me.fensavo_update_machine_opc_action_itemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on in the order the
            ' event-argument constructor takes them. This raise is the last step of the
            ' event-based path for the action-item update.
            RaiseEvent fensavo_update_machine_opc_action_itemCompleted(Me, New fensavo_update_machine_opc_action_itemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
