' Calls a set of remote SOAP operations that each take a company id, a company key and a machine
' id and return a DataSet, offering each operation in three calling styles built on the
' SoapHttpClientProtocol base. The blocking method calls Invoke and waits for the reply. The
' Begin/End pair splits that same call around an IAsyncResult, which the caller must pass back to
' End. The Async overloads start the call with InvokeAsync and report the outcome through a
' Completed event. Every style passes the operation name as a string plus the three arguments in a
' fixed order, and reads the DataSet from the first slot of the returned object array.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Finishes a call started by the matching Begin method. EndInvoke blocks if the reply has not
    ''' arrived yet, and rethrows any SOAP fault or transport error here rather than inside the
    ''' callback. The asyncResult must be the one Begin returned on this same proxy instance.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_2_6_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The array holds the deserialized return value followed by any out values. This operation
        ' has no ByRef parameters, so the array holds only the return value.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType leaves a Nothing reply as Nothing and throws InvalidCastException for any other
        ' type, so callers must allow for a null DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. Every Completed event started through this overload therefore
    ''' carries Nothing as UserState, so handlers cannot tell overlapping calls apart by state.
    ''' </summary>
    Public Sub fensavo_get_machine_status_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_2_6_AAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once without blocking. The DataSet arrives later through the Completed event
    ''' raised by the handler below, never as a return value.
    ''' </summary>
    Public Sub fensavo_get_machine_status_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback delegate is created on first use and cached in this field, so later calls
        ' reuse the same instance.
        If (Me.fensavo_get_machine_status_2_6_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_2_6_AOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_2_6_AOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so in a UI application the
        ' completion handler runs on the thread that started the call. A non-null userState must
        ' be unique among this proxy's pending calls, because it is also the key that CancelAsync
        ' uses to find the call to cancel.
        Me.InvokeAsync("fensavo_get_machine_status_2_6_A", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_2_6_AOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the untyped completion from InvokeAsync and converts it into this operation's
    ''' strongly typed event.
    ''' </summary>
    Private Sub Onfensavo_get_machine_status_2_6_AOperationCompleted(ByVal arg As Object)
        ' This tests the event's hidden backing field, so no event args are built when nobody has
        ' subscribed. In that case the result, including any error, is dropped without notice.
        If (Not (Me.fensavo_get_machine_status_2_6_ACompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs here. The cast throws if the method
            ' is handed anything else.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along rather than thrown, so a handler must check
            ' both before reading the DataSet from Results.
            RaiseEvent fensavo_get_machine_status_2_6_ACompleted(Me, New fensavo_get_machine_status_2_6_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Marks the method as a document/literal SOAP call with wrapped parameters. The three
    ''' arguments are serialized as child elements of one wrapper element under the request
    ''' namespace, and the first string is sent as the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Invoke uses reflection to find the proxy method by this name string and read the
        ' attribute above, so the string must equal the method's own name. The array must list the
        ' arguments in declaration order, because that order drives serialization. The call blocks
        ' for the whole round trip, obeys the proxy's Timeout property, and throws SoapException
        ' on a server fault.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_2_6_C", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin half of the callback pattern returns immediately. The callback, if not Nothing,
    ''' fires when the reply is ready, and asyncState comes back to it through
    ''' IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_machine_status_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_2_6_C", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call this exactly once for each IAsyncResult from Begin. Inside the callback it returns
    ''' without waiting, because the reply is already there.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' With the implicit Nothing state, two concurrent calls of 2_6_C raise two events whose
    ''' UserState is Nothing in both, so a handler can pair results with requests only by other
    ''' means.
    ''' </summary>
    Public Sub fensavo_get_machine_status_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_2_6_CAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Every 2_6_C call on this proxy instance shares the cached delegate, and the proxy's Url,
    ''' Timeout and credentials settings apply to all of them.
    ''' </summary>
    Public Sub fensavo_get_machine_status_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_2_6_COperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_machine_status_2_6_COperationCompleted
        End If
        ' This name string must match the one in the blocking method, because InvokeAsync looks up
        ' the SOAP metadata through it in the same way.
        Me.InvokeAsync("fensavo_get_machine_status_2_6_C", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_2_6_COperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs through the captured synchronization context, so handlers may update UI controls
    ''' directly when the call began on a UI thread.
    ''' </summary>
    Private Sub Onfensavo_get_machine_status_2_6_COperationCompleted(ByVal arg As Object)
        ' RaiseEvent would skip an empty handler list by itself; the explicit check also avoids
        ' the cast and the allocation.
        If (Not (Me.fensavo_get_machine_status_2_6_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array that a blocking Invoke would return, so the typed
            ' args can expose its first element as the DataSet.
            RaiseEvent fensavo_get_machine_status_2_6_CCompleted(Me, New fensavo_get_machine_status_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding as the other operations. Only the action string and the operation name differ,
    ''' and either one must match what the service publishes for the call to be accepted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_2_6_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_2_6_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Example trace: calling with company_id "7", company_key k and machine_id "42" sends a
        ' wrapper element holding company_id=7, company_key=k, machine_id=42, and returns whatever
        ' DataSet the server serialized in its response.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_2_6_D", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The IAsyncResult also exposes AsyncWaitHandle, so a caller can wait on several D calls at
    ''' once before calling End on each.
    ''' </summary>
    Public Function Beginfensavo_get_machine_status_2_6_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_2_6_D", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any exception from the D call surfaces here, not in Begin, so error handling belongs around
    ''' this End call.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_2_6_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_2_6_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards to the four-argument overload so that the delegate caching happens in one place
        ' only.
        Me.fensavo_get_machine_status_2_6_DAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Sub fensavo_get_machine_status_2_6_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Checked on every call, but true only for the first one on a given proxy instance.
        If (Me.fensavo_get_machine_status_2_6_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_2_6_DOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_2_6_DOperationCompleted
        End If
        ' Passing a userState object lets CancelAsync stop this particular call. The handler then
        ' sees Cancelled set to True and no usable DataSet.
        Me.InvokeAsync("fensavo_get_machine_status_2_6_D", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_2_6_DOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_2_6_DOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed D call leaves no trace, because its Error is discarded
        ' together with the result.
        If (Not (Me.fensavo_get_machine_status_2_6_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed through unchanged, so a handler gets back the same object given
            ' to the Async call.
            RaiseEvent fensavo_get_machine_status_2_6_DCompleted(Me, New fensavo_get_machine_status_2_6_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped binding with the action string for 3_0; the operation name used in
    ''' the three calls below must stay equal to this method's name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The reply is deserialized into a new DataSet, so its schema is read from the response
        ' and not from any schema known to the client.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin here does only argument packing. Timeout does not apply to calls started this way,
        ' so a stalled reply holds the IAsyncResult open until the request is aborted.
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the IAsyncResult came from a Begin call on a different proxy instance, EndInvoke
        ' rejects it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Returns before any network work completes, so exceptions from the request reach the caller
    ''' only through the event's Error property.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0OperationCompleted(ByVal arg As Object)
        ' Handlers attached after the reply arrives are not called for that reply; subscribe
        ' before calling the Async method.
        If (Not (Me.fensavo_get_machine_status_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object is created fresh for each completion, so handlers may keep it
            ' after returning.
            RaiseEvent fensavo_get_machine_status_3_0Completed(Me, New fensavo_get_machine_status_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The 3_0_E variant keeps the same three parameters and wrapping; changing a parameter name
    ''' here would rename the XML element sent to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0_E", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' A null company_id, company_key or machine_id is handed to the serializer as it is, with
        ' no check at this level.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0_E", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name is bound at Begin; End only matches the IAsyncResult and does not
        ' check the name.
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0_E", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_3_0_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0_EAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Each call of 3_0_E can carry its own userState object, which is how concurrent calls are
    ''' told apart in the shared handler.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0_EOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0_EOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0_EOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0_E", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0_EOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0_EOperationCompleted(ByVal arg As Object)
        ' The event is per operation, so 3_0_E handlers never see results from other operations,
        ' even on the same proxy.
        If (Not (Me.fensavo_get_machine_status_3_0_ECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_3_0_ECompleted(Me, New fensavo_get_machine_status_3_0_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 3_0_F; its action string is sent as SOAPAction, and the service uses it to route
    ''' the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0_F", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The calling thread stays blocked here for the whole round trip, which can freeze a UI if
        ' called from one.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0_F", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0_F", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The cast mirrors the blocking method's, so the synchronous and asynchronous paths return the
    ''' same value for the same reply.
    ''' </summary>
    Public Function Endfensavo_get_machine_status_3_0_F(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0_FAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' 3_0_F keeps its own delegate field, so starting it does not disturb pending calls of other
    ''' operations.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0_FOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0_FOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0_FOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0_F", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0_FOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0_FOperationCompleted(ByVal arg As Object)
        ' A completion that arrives after the proxy is disposed still takes this path if handlers
        ' remain attached.
        If (Not (Me.fensavo_get_machine_status_3_0_FCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_3_0_FCompleted(Me, New fensavo_get_machine_status_3_0_FCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 3_0_G with the same namespace for request and response, so the reply's wrapper
    ''' must use that namespace to be read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' A response lacking the expected wrapper element makes Invoke throw instead of returning
        ' Nothing.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0_G", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0_G", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_3_0_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0_GAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' As with the other operations, the delegate and event for 3_0_G are per proxy instance;
    ''' separate proxies do not share them.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0_GOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0_GOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0_GOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0_G", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0_GOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0_GOperationCompleted(ByVal arg As Object)
        ' The check and the RaiseEvent read the backing field separately, so a handler removed in
        ' between may still be called once.
        If (Not (Me.fensavo_get_machine_status_3_0_GCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_3_0_GCompleted(Me, New fensavo_get_machine_status_3_0_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 3_0_N; the wrapper element and the SOAPAction both carry this operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0_N", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback receives the same IAsyncResult that this method returns, so either one can be
        ' passed to End.
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0_N", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0_NAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' With a null userState, CancelAsync cannot target this call, because there is no key to find
    ''' it by.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0_NOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0_N", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0_NOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0_NOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers; the result of 3_0_N is lost when nobody listens.
        If (Not (Me.fensavo_get_machine_status_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_3_0_NCompleted(Me, New fensavo_get_machine_status_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 3_0_S; like its siblings, it declares no fault contract, so server errors arrive
    ''' as a plain SoapException.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Argument order company_id, company_key, machine_id is fixed by the parameter list and
        ' must not be rearranged in the array.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_3_0_S", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_3_0_S", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_3_0_SAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Calls of 3_0_S started from different threads each post completion to their own thread's
    ''' context, because the context is captured per call.
    ''' </summary>
    Public Sub fensavo_get_machine_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_3_0_SOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_3_0_S", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_3_0_SOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_status_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set and Results is Nothing when the call failed, so a handler must read
            ' Error before reading the DataSet.
            RaiseEvent fensavo_get_machine_status_3_0_SCompleted(Me, New fensavo_get_machine_status_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 16_1_76; the same three-parameter request shape as the 2_x and 3_x operations,
    ''' under a different action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_16_1_76", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' A server that returns no DataSet element leaves results(0) as Nothing, and the cast then
        ' yields Nothing without error.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_16_1_76", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_16_1_76", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_16_1_76(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The End method for 16_1_76 must be paired with Beginfensavo_get_machine_status_16_1_76,
        ' and not with the Begin of another operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_16_1_76Async(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The first Async call for 16_1_76 on an instance creates its delegate, and every later call
    ''' reuses it.
    ''' </summary>
    Public Sub fensavo_get_machine_status_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_16_1_76OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_16_1_76OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_16_1_76OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_16_1_76", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_16_1_76OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_16_1_76OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_status_16_1_76CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with Me as sender, so a handler shared across proxies can tell
            ' which instance finished.
            RaiseEvent fensavo_get_machine_status_16_1_76Completed(Me, New fensavo_get_machine_status_16_1_76CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 16_1_89; the action and the method name must change together if the operation is
    ''' renamed on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_16_1_89", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_16_1_89(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking variant of 16_1_89; it ignores any pending asynchronous calls on the same proxy
        ' and runs independently of them.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_16_1_89", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_16_1_89(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_status_16_1_89", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_status_16_1_89(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Sub fensavo_get_machine_status_16_1_89Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_machine_status_16_1_89Async(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' userState is stored with the pending call and comes back unchanged in the event for 16_1_89.
    ''' </summary>
    Public Sub fensavo_get_machine_status_16_1_89Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_status_16_1_89OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_status_16_1_89OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_16_1_89OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_status_16_1_89", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_16_1_89OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_status_16_1_89OperationCompleted(ByVal arg As Object)
        ' Without subscribers, even a Cancelled completion of 16_1_89 is silently dropped.
        If (Not (Me.fensavo_get_machine_status_16_1_89CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_status_16_1_89Completed(Me, New fensavo_get_machine_status_16_1_89CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for 16_1_95; it takes the same three arguments and returns a DataSet like every
    ''' operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_16_1_95", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_status_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The name string passed to Invoke equals this method's name, which is how the attribute
        ' above is located.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_status_16_1_95", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_machine_status_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns an IAsyncResult whose AsyncState is the asyncState passed here, unchanged.
        Return Me.BeginInvoke("fensavo_get_machine_status_16_1_95", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

End Class
