' Sends requests to a remote SOAP service and returns scrap history or efficiency statistics (by
' machine, department, zone or a who value) as System.Data.DataSet objects. Each operation shares
' one action name across a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, and Async overloads over InvokeAsync whose results reach callers only through a
' Completed event. The Object array passed to the base class is matched to the method's parameters
' by position, so its order must match the signature. The callback field for each operation is set
' on its first Async call and reused after that, and an End call needs the IAsyncResult from its
' own Begin.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action URI becomes the SOAPAction header. With Literal use and Wrapped style, the
        ''' request is one element named after the method, and each parameter becomes a child
        ''' element named after the VB parameter. Renaming a parameter therefore changes the XML
        ''' sent to the server, even when the call compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history_2_3_P", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history_2_3_P(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Invoke finds this method by the name string and reads its attribute, so the string
            ' must match the method name exactly. The call blocks until the reply arrives. A
            ' server fault is thrown as a SoapException and a transport failure as a WebException;
            ' neither is caught here.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_2_3_P", New Object() {company_id, company_key, machine_id, card_no})
            ' Element 0 of the results array holds the deserialized return value. If the reply
            ' carries no data set, CType of Nothing gives Nothing, so callers must allow for a
            ' null result rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request and returns at once without waiting for the reply. The callback
        ''' runs when the response arrives and is not moved back to the calling thread, so UI code
        ''' must switch threads itself. asyncState comes back unchanged on the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_history_2_3_P(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history_2_3_P", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the request is still running, then returns the data set. Any fault from the
        ''' call is thrown here rather than from Begin. Passing an IAsyncResult that came from a
        ''' different operation's Begin would cast that operation's result instead.
        ''' </summary>
        Public Function Endfensavo_get_scrap_history_2_3_P(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so a handler cannot use UserState
        ''' to tell this call apart from other calls.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_2_3_PAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_get_scrap_history_2_3_PAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant. It returns immediately, and the outcome, including any error,
        ''' arrives only through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_2_3_PAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The SendOrPostCallback is created once per proxy instance and kept in the field.
            ' Later calls reuse the same delegate instead of allocating a new one each time.
            If (Me.fensavo_get_scrap_history_2_3_POperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_history_2_3_POperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_2_3_POperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback is posted back to that context (for example a UI thread). userState is
            ' handed back in the event args and is also the key the base class's CancelAsync takes
            ' to cancel this call.
            Me.InvokeAsync("fensavo_get_scrap_history_2_3_P", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_scrap_history_2_3_POperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context once InvokeAsync finishes, whether the call succeeded,
        ''' faulted or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_history_2_3_POperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate VB creates for the event. When
            ' nobody has subscribed it is Nothing, and the outcome is dropped silently, errors
            ' included.
            If (Not (Me.fensavo_get_scrap_history_2_3_PCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is forwarded together with Error, Cancelled and UserState.
                ' A failure arrives as a set Error rather than an exception, so a handler should
                ' check Error and Cancelled before it uses the data.
                RaiseEvent fensavo_get_scrap_history_2_3_PCompleted(Me, New fensavo_get_scrap_history_2_3_PCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for the three-value variant: machine_id is absent, so the request carries
        ''' company_id, company_key and card_no only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' The array holds three elements, for example {company_id, company_key, card_no}.
            ' Adding machine_id here without changing the signature would misalign what the
            ' serializer reads.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_3_0", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the card-only history. The callback and asyncState play the same
        ''' roles as in the four-value Begin call above.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_history_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history_3_0", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_get_scrap_history_3_0. Faults from the
        ''' request are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_scrap_history_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_scrap_history_3_0Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the three-value payload differs from the other Async overloads. Completion is
        ''' reported only through fensavo_get_scrap_history_3_0Completed.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Lazy one-time binding of the completion delegate for this operation only; each
            ' operation has its own field and handler.
            If (Me.fensavo_get_scrap_history_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_history_3_0OperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_history_3_0", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_history_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync produced for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_history_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscribers the result of the card-only history call is discarded.
            If (Not (Me.fensavo_get_scrap_history_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_history_3_0Completed(Me, New fensavo_get_scrap_history_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for the reporting history operation. The attribute settings are identical to the
        ''' history actions above, so only this URI tells the server which operation to run.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reporting_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reporting_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Takes the same four values in the same order as fensavo_get_scrap_history_2_3_P.
            ' Only the action name differs, so a call sent to the wrong method still serializes
            ' cleanly and returns the other operation's data.
            Dim results() As Object = Me.Invoke("fensavo_reporting_history", New Object() {company_id, company_key, machine_id, card_no})
            ' The result is cast directly to DataSet. A reply of another type would raise
            ' InvalidCastException here instead of returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the four values in the same order as the synchronous call, so the reply matches
        ''' what fensavo_reporting_history would return.
        ''' </summary>
        Public Function Beginfensavo_reporting_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_reporting_history", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reporting reply is in, then returns it; any fault is thrown from here.
        ''' </summary>
        Public Function Endfensavo_reporting_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Async call with no userState, so cancelling it through CancelAsync is not possible by
        ''' state value.
        ''' </summary>
        Public Overloads Sub fensavo_reporting_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_reporting_historyAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers the completion delegate on first use, then queues the reporting request
        ''' without blocking.
        ''' </summary>
        Public Overloads Sub fensavo_reporting_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_reporting_historyOperationCompleted Is Nothing) Then
                Me.fensavo_reporting_historyOperationCompleted = AddressOf Me.Onfensavo_reporting_historyOperationCompleted
            End If
            Me.InvokeAsync("fensavo_reporting_history", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_reporting_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler specific to the reporting operation.
        ''' </summary>
        Private Sub Onfensavo_reporting_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reporting_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the reporting-specific args type before raising the
                ' event.
                RaiseEvent fensavo_reporting_historyCompleted(Me, New fensavo_reporting_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for the client-scoped history. The request has no card_no, only the company
        ''' credentials and machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history_from_client", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history_from_client(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three-value request: company_id, company_key, machine_id. It shares this shape with
            ' fensavo_get_scrap_from_object_transaction, so only the action name keeps the two
            ' apart.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_from_client", New Object() {company_id, company_key, machine_id})
            ' The data set is returned as deserialized; no filtering happens on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking counterpart; the returned IAsyncResult must be kept and passed to the
        ''' matching End call.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_history_from_client(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history_from_client", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows a SoapException or WebException from the request here.
        ''' </summary>
        Public Function Endfensavo_get_scrap_history_from_client(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_from_clientAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_scrap_history_from_clientAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares its three-value payload layout with the object-transaction operation below. Only
        ''' the action string decides which server operation runs.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_from_clientAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_scrap_history_from_clientOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_history_from_clientOperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_from_clientOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_history_from_client", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_scrap_history_from_clientOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the client-history Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_history_from_clientOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_history_from_clientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the value passed to the Async call, or Nothing when the short
                ' overload was used.
                RaiseEvent fensavo_get_scrap_history_from_clientCompleted(Me, New fensavo_get_scrap_history_from_clientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is built by concatenating two literals. Both halves must stay intact,
        ''' because a changed SOAPAction would point the request at a different operation on the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history_from_client_start_sto"& _ 
            "p_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history_from_client_start_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' The two Date values are serialized as xs:dateTime elements after machine_id. No
            ' check is made that start_date precedes stop_date; the range is sent as given.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_from_client_start_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' Returns the first result element cast to DataSet, or Nothing when the reply holds
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same five-value payload as the blocking call, order company_id, company_key, machine_id,
        ''' start_date, stop_date.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_history_from_client_start_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history_from_client_start_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from the start/stop date Begin call.
        ''' </summary>
        Public Function Endfensavo_get_scrap_history_from_client_start_stop_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards both dates and Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_from_client_start_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_scrap_history_from_client_start_stop_dateAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' The dates are captured into the Object array at call time. Changing the caller's
        ''' variables afterwards does not affect the queued request.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_history_from_client_start_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_history_from_client_start_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the dated client history. The event args type is specific to this operation.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_history_from_client_start_stop_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_history_from_client_start_stop_dateCompleted(Me, New fensavo_get_scrap_history_from_client_start_stop_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for scrap from object transactions. The wrapper element name and the action URI
        ''' are what set this apart from the client history request with the same three values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_from_object_transaction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_from_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three arguments as fensavo_get_scrap_history_from_client; the returned data set
            ' comes from a different operation on the service.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_from_object_transaction", New Object() {company_id, company_key, machine_id})
            ' A missing result becomes Nothing after CType. A result of the wrong type throws
            ' instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the object-transaction request with the caller's callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_from_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_from_object_transaction", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the object-transaction reply arrives; faults surface here.
        ''' </summary>
        Public Function Endfensavo_get_scrap_from_object_transaction(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_from_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_scrap_from_object_transactionAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the object-transaction completion delegate on first use only.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_from_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_scrap_from_object_transactionOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_from_object_transactionOperationCompleted = AddressOf Me.Onfensavo_get_scrap_from_object_transactionOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_from_object_transaction", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_scrap_from_object_transactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the object-transaction result to subscribers, if any.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_from_object_transactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_from_object_transactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_from_object_transactionCompleted(Me, New fensavo_get_scrap_from_object_transactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for per-machine statistics. The choice Integer travels as an xs:int element; its
        ''' accepted values are decided by the server, not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_machine_divided", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine_divided(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Here choice sits third, before machine_id, unlike the history calls where machine_id
            ' follows company_key. For example, choice 2 and machine "M1" give {id, key, 2, "M1",
            ' start, stop}. Swapping the two would still compile, because the array is typed
            ' Object.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_divided", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date})
            ' The first element of the reply is cast to the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The non-blocking start keeps the same six-value order.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_machine_divided(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_machine_divided", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the statistics data set or throws the request's fault.
        ''' </summary>
        Public Function Endfensavo_get_statistics_machine_divided(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_machine_dividedAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_machine_dividedAsync(company_id, company_key, choice, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async statistics request. The delegate field is created on the first call and reused
        ''' after that.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_machine_dividedAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machine_dividedOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machine_dividedOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_dividedOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_machine_divided", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_machine_dividedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for per-machine statistics.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_machine_dividedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machine_dividedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Error rather than throwing it, so subscribers must check it before
                ' reading results.
                RaiseEvent fensavo_get_statistics_machine_dividedCompleted(Me, New fensavo_get_statistics_machine_dividedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate action for the _new statistics operation. The wrapper element
        ''' fensavo_get_statistics_machine_divided_new carries the same child elements as the older
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_machine_divided_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine_divided_new(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Takes the same six values in the same order as
            ' fensavo_get_statistics_machine_divided. Only the action and method name differ, so
            ' choosing between the two is purely a question of which service operation is wanted.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_divided_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date})
            ' Returns the deserialized DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same parameter order as the synchronous _new call.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_machine_divided_new(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_machine_divided_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any fault from the _new request.
        ''' </summary>
        Public Function Endfensavo_get_statistics_machine_divided_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_machine_divided_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_machine_divided_newAsync(company_id, company_key, choice, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the _new statistics request and returns at once; results arrive through its own
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_machine_divided_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machine_divided_newOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machine_divided_newOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_divided_newOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_machine_divided_new", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_machine_divided_newOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised only for the _new operation. Subscribers of the older statistics event are not
        ''' notified.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_machine_divided_newOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machine_divided_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_machine_divided_newCompleted(Me, New fensavo_get_statistics_machine_divided_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for department efficiency. The fourth element is the department string instead of
        ''' a machine id, so it is serialized under a department element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_department_eff", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_department_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Example array: {company_id, company_key, choice, department, start_date, stop_date}.
            ' Its order must stay in step with the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_eff", New Object() {company_id, company_key, choice, department, start_date, stop_date})
            ' The cast result may be Nothing when the reply carries no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking department request with caller-supplied callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_department_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_department_eff", New Object() {company_id, company_key, choice, department, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the department data, throwing any fault.
        ''' </summary>
        Public Function Endfensavo_get_statistics_department_eff(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_department_effAsync(company_id, company_key, choice, department, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets the department completion delegate once, then queues the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_department_effOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_department_effOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_effOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_department_eff", New Object() {company_id, company_key, choice, department, start_date, stop_date}, Me.fensavo_get_statistics_department_effOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for department efficiency.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_department_effOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_department_effCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged to the department
                ' event args.
                RaiseEvent fensavo_get_statistics_department_effCompleted(Me, New fensavo_get_statistics_department_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for efficiency keyed by the who string, which takes the fourth position and its
        ''' own element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_my_machines_eff", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_my_machines_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' who is sent as given; an empty or Nothing value is not rejected here and is left to
            ' the server.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_eff", New Object() {company_id, company_key, choice, who, start_date, stop_date})
            ' Returns the first reply element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the who-keyed statistics.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_my_machines_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_my_machines_eff", New Object() {company_id, company_key, choice, who, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin; faults are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_statistics_my_machines_eff(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_my_machines_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_my_machines_effAsync(company_id, company_key, choice, who, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the who-keyed request. The outcome is delivered through its Completed event on
        ''' the captured context.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_my_machines_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal who As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_my_machines_effOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_my_machines_effOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_effOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_my_machines_eff", New Object() {company_id, company_key, choice, who, start_date, stop_date}, Me.fensavo_get_statistics_my_machines_effOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the who-keyed statistics.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_my_machines_effOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_my_machines_effCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the forwarded result data and error state.
                RaiseEvent fensavo_get_statistics_my_machines_effCompleted(Me, New fensavo_get_statistics_my_machines_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for zone efficiency. The zone string replaces machine_id in the fourth position
        ''' of the payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_eff", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Blocking call that sends six values in signature order; for example, choice 1 with
            ' zone "Z" gives {id, key, 1, "Z", start, stop}.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_eff", New Object() {company_id, company_key, choice, zone, start_date, stop_date})
            ' The reply's first element is cast to DataSet; Nothing comes back when the server
            ' returns no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
