' Client-side SOAP proxy members of Service1 that call remote web-service operations, each of
' which returns a System.Data.DataSet. Every call sends company_id, company_key and to_time, and
' the four-argument operations also send machine_id. Most operations offer up to three calling
' styles on the inherited SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and an event-based Async overload. That Async overload hands
' completion to a private handler, which raises a typed Completed event. The Async path relies on
' per-operation delegate fields that are filled on first use and reused afterwards, and every
' operation-name string passed to the base class must match the proxy method name exactly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    Public Function Beginfensavo_get_running_transactions_order_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns an IAsyncResult at once. The arguments go in the order
        ' the service expects. The caller must later pass that same IAsyncResult to the matching
        ' End method to get the DataSet, and any SOAP fault or transport error surfaces there
        ' rather than here. callback may be Nothing, in which case the caller waits on or polls
        ' the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp23", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_running_transactions_order_erp23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the request started by the matching Begin call finishes. It
        ' rethrows any failure, for example a SoapException for a server fault or a WebException
        ' for a network error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' No parameter is ByRef, so the result array holds only the return value at index 0. CType
        ' passes a Nothing result through unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Forwards with a Nothing userState, so completions of calls made through this overload
        ' carry no state that tells them apart.
        Me.fensavo_get_running_transactions_order_erp23Async(company_id, company_key, to_time, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp23Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        ' The completion delegate is created only on the first Async call and kept in the field,
        ' so later calls reuse the same delegate instead of allocating a new one.
        If (Me.fensavo_get_running_transactions_order_erp23OperationCompleted Is Nothing) Then
            ' Binds the private handler below, which turns the base class's untyped completion
            ' argument into this operation's typed event.
            Me.fensavo_get_running_transactions_order_erp23OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp23OperationCompleted
        End If
        ' InvokeAsync sends the request without blocking and, when it ends, posts the stored
        ' delegate through the synchronization context captured at this call. In a Windows Forms
        ' app the handler and event therefore run on the calling UI thread. userState comes back
        ' in the completion argument and is the key the inherited CancelAsync uses.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp23", New Object() {company_id, company_key, to_time}, Me.fensavo_get_running_transactions_order_erp23OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs, which carries the raw result array, any
    ''' error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp23OperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field so nothing is cast or allocated when no handler
        ' is attached. Not applies to the whole Is comparison, so the test means the event has
        ' subscribers.
        If (Not (Me.fensavo_get_running_transactions_order_erp23CompletedEvent) Is Nothing) Then
            ' The cast throws InvalidCastException if the argument is anything other than the base
            ' class's completion arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded with the raw Results. As a result, a failed Async
            ' call reaches subscribers through this event instead of being thrown to the caller.
            RaiseEvent fensavo_get_running_transactions_order_erp23Completed(Me, New fensavo_get_running_transactions_order_erp23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp24", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' Invoke finds this operation's SOAP metadata by the name string and serializes the array
        ' elements by position into the wrapped request element. It posts to the inherited Url
        ' with the SOAPAction from the attribute and waits, bounded by the inherited Timeout.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp24", New Object() {company_id, company_key, to_time})
        ' A server fault is thrown from Invoke as a SoapException before this line, so a value
        ' returned here always comes from a successful response.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The values are matched to element names by position, not by name. Swapping company_id
        ' and company_key would still compile, since both are strings, but each value would be
        ' sent under the other's element.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp24", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp24(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the request from the matching Begin call completes. Errors from that
        ' request are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the operation's return value, and a Nothing result is passed through
        ' unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Same as the four-argument overload, with Nothing as userState.
        Me.fensavo_get_quantity_transactions_order_erp24Async(company_id, company_key, to_time, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        ' The lazy assignment leaves one delegate per proxy instance for this operation.
        If (Me.fensavo_get_quantity_transactions_order_erp24OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp24OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp24OperationCompleted
        End If
        ' The three values travel in the same order as in the blocking call. company_key is sent
        ' as an ordinary element of the SOAP body.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp24", New Object() {company_id, company_key, to_time}, Me.fensavo_get_quantity_transactions_order_erp24OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an Async request for this operation ends, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp24OperationCompleted(ByVal arg As Object)
        ' Skipping the raise when nobody listens also skips building the typed event arguments.
        If (Not (Me.fensavo_get_quantity_transactions_order_erp24CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments wrap the untouched result array together with the error,
            ' cancelled flag and userState.
            RaiseEvent fensavo_get_quantity_transactions_order_erp24Completed(Me, New fensavo_get_quantity_transactions_order_erp24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' Blocking request for this operation. It takes the same three arguments as the erp24
        ' quantity call, and only the operation name and SOAPAction differ.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp25", New Object() {company_id, company_key, to_time})
        ' Returns element 0 of the response, the deserialized DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Each Begin call needs exactly one End call with the returned IAsyncResult to collect the
        ' result or the error.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp25", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' An exception raised while the request ran is rethrown here, not from the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Delegates to the full overload with a Nothing userState.
        Me.fensavo_get_quantity_transactions_order_erp25Async(company_id, company_key, to_time, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        ' Reuses the completion delegate after the first Async call, as the other operations do.
        If (Me.fensavo_get_quantity_transactions_order_erp25OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp25OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp25OperationCompleted
        End If
        ' Passing a distinct userState per call lets a subscriber match each completion to its
        ' request.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp25", New Object() {company_id, company_key, to_time}, Me.fensavo_get_quantity_transactions_order_erp25OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Adapts the base class completion argument to this operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp25OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with Me as sender, so handlers can reach the proxy that made the call.
            RaiseEvent fensavo_get_quantity_transactions_order_erp25Completed(Me, New fensavo_get_quantity_transactions_order_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp" & _
        "_3_0B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' The SOAPAction in the attribute above is two literals joined with &, which form one
        ' constant ending in the full operation name. The request gains a fourth element,
        ' machine_id, after to_time.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id})
        ' The response value at index 0 is cast to DataSet and returned.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' machine_id must stay fourth in this array to match the blocking call's parameter order.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp_3_0B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the request begun by the matching Begin call and throws any error it met.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Four-argument form with Nothing as userState.
        Me.fensavo_get_quantity_transactions_order_erp_3_0BAsync(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' Only the method-name string and this operation's field, handler and event separate the
        ' four-argument operations. Adding another one by copying a block therefore means renaming
        ' every one of them consistently.
        If (Me.fensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted
        End If
        ' The array order company_id, company_key, to_time, machine_id matches the blocking call.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for this operation's Async calls.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp_3_0BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation and userState into the typed event arguments.
            RaiseEvent fensavo_get_quantity_transactions_order_erp_3_0BCompleted(Me, New fensavo_get_quantity_transactions_order_erp_3_0BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp" & _
        "_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Same four arguments and DataSet result as the 3_0B call. The operation name string
        ' selects a different SOAP operation.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp_3_0_S", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and leaves result collection to the matching End method.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp_3_0_S", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and rethrows failures from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_quantity_transactions_order_erp_3_0_SAsync(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' Assigns the delegate once, then reuses it for each later Async call on this instance.
        If (Me.fensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted
        End If
        ' Completion is posted through the context captured here, not through the thread that
        ' finished the request.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp_3_0_S", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the base class completion argument for this operation.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's typed event with the forwarded completion data.
            RaiseEvent fensavo_get_quantity_transactions_order_erp_3_0_SCompleted(Me, New fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp" & _
        "_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking call for this four-argument operation. A mismatch between the name string and
        ' this method's name would make Invoke fail to find the metadata.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp_3_0(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the request with the same four arguments in the same order.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until done and throws any request error here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_quantity_transactions_order_erp_3_0Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' Creates this operation's completion delegate only when the field is still empty.
        If (Me.fensavo_get_quantity_transactions_order_erp_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp_3_0OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp_3_0OperationCompleted
        End If
        ' Sends the four values and registers the stored delegate for completion.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp_3_0", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Adapts the untyped completion argument for this operation's event.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp_3_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers learn of failures through Error in these arguments, since nothing is
            ' thrown to the Async caller.
            RaiseEvent fensavo_get_quantity_transactions_order_erp_3_0Completed(Me, New fensavo_get_quantity_transactions_order_erp_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp26", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp26(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking call for erp26. Unlike erp24 and erp25 of the same family, it also sends
        ' machine_id as a fourth element.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_quantity_transactions_order_erp26(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order of the four values matches the blocking call.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_quantity_transactions_order_erp26(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends the request started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp26Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Calls the full overload with Nothing as userState.
        Me.fensavo_get_quantity_transactions_order_erp26Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp26Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate field is filled once and then reused.
        If (Me.fensavo_get_quantity_transactions_order_erp26OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp26OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp26OperationCompleted
        End If
        ' Starts the request and posts completion through the captured context.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp26", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp26OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for erp26 Async calls.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp26OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp26CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with results, error, cancellation and userState.
            RaiseEvent fensavo_get_quantity_transactions_order_erp26Completed(Me, New fensavo_get_quantity_transactions_order_erp26CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp24", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' Blocking call with three arguments, the same shape as the erp24 quantity operation but
        ' under its own operation name and SOAPAction.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp24", New Object() {company_id, company_key, to_time})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_running_transactions_order_erp24(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns immediately with an IAsyncResult for the matching End method.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp24", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_running_transactions_order_erp24(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the request begun by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_running_transactions_order_erp24Async(company_id, company_key, to_time, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp24Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        ' Reuses the stored delegate after the first call.
        If (Me.fensavo_get_running_transactions_order_erp24OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp24OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp24OperationCompleted
        End If
        ' Sends the three values and registers the completion delegate.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp24", New Object() {company_id, company_key, to_time}, Me.fensavo_get_running_transactions_order_erp24OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the completion data from the base class.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp24OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_running_transactions_order_erp24CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data to this operation's typed event.
            RaiseEvent fensavo_get_running_transactions_order_erp24Completed(Me, New fensavo_get_running_transactions_order_erp24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
        ' Three-argument blocking call under this operation's own name and SOAPAction.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp25", New Object() {company_id, company_key, to_time})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_running_transactions_order_erp25(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the request with the same three values in order.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp25", New Object() {company_id, company_key, to_time}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_running_transactions_order_erp25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the matching request and throws its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
        ' Nothing is used as userState.
        Me.fensavo_get_running_transactions_order_erp25Async(company_id, company_key, to_time, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp25Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
        ' The completion delegate is assigned once per proxy instance.
        If (Me.fensavo_get_running_transactions_order_erp25OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp25OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp25OperationCompleted
        End If
        ' Starts the request without blocking the caller.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp25", New Object() {company_id, company_key, to_time}, Me.fensavo_get_running_transactions_order_erp25OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for this operation.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp25OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_running_transactions_order_erp25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with Me as sender.
            RaiseEvent fensavo_get_running_transactions_order_erp25Completed(Me, New fensavo_get_running_transactions_order_erp25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp" & _
        "_3_0B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Four-argument blocking call. Its SOAPAction is joined from two literals like the
        ' quantity 3_0B call's, and only the operation name differs.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_running_transactions_order_erp_3_0B(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' machine_id stays fourth, matching the blocking call.
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_running_transactions_order_erp_3_0B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends the request from the matching Begin call and throws any error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_running_transactions_order_erp_3_0BAsync(company_id, company_key, to_time, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_running_transactions_order_erp_3_0BAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is assigned on first use only.
        If (Me.fensavo_get_running_transactions_order_erp_3_0BOperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp_3_0BOperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_3_0BOperationCompleted
        End If
        ' Sends the four values and registers completion.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp_3_0B", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_running_transactions_order_erp_3_0BOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Adapts completion for this operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp_3_0BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_running_transactions_order_erp_3_0BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancellation flag and userState are forwarded unchanged.
            RaiseEvent fensavo_get_running_transactions_order_erp_3_0BCompleted(Me, New fensavo_get_running_transactions_order_erp_3_0BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking four-argument call. Its single-literal SOAPAction ends in the same name that is
        ' passed to Invoke, and the two must stay identical to the method name.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_15_2_161", New Object() {company_id, company_key, to_time, machine_id})
        ' Returns the DataSet at index 0 of the response, passing Nothing through unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
