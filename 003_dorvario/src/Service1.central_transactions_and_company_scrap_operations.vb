' Client-side SOAP calls to a remote web service. They read and update central transaction
' records; read, download and update company scrap records; check a special function across
' machines; and fetch production figures and log tables. Each operation comes as a set: a blocking
' method that calls Invoke and casts the first result, a Begin/End pair over the IAsyncResult
' pattern, and Async overloads that start InvokeAsync and later raise a Completed event through a
' private handler. Every variant passes the blocking method's name as its string, so that method's
' attribute supplies the SOAP metadata for all of them. Each operation shares one lazily created
' callback delegate across its async calls, kept in a field of the class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The binding is document/literal with wrapped parameters. The request is one element
        ''' named after the operation in the request namespace, with one child per parameter named
        ''' after that parameter. Renaming company_id or company_key therefore changes the XML that
        ''' is sent. The action string here goes out as the SOAPAction header, so it must stay
        ''' exactly as the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_fensavo_transactions_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_fensavo_transactions_central(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds the method of this class whose name equals the string and serializes
            ' the array in that method's parameter order. The thread blocks until the reply is
            ' read. A SOAP fault from the server surfaces as a SoapException and a network failure
            ' as a WebException; neither is caught here.
            Dim results() As Object = Me.Invoke("fensavo_get_fensavo_transactions_central", New Object() {company_id, company_key})
            ' Element 0 of the results holds the operation's return value. A DataSet reference
            ' passes through the cast unchanged, and if element 0 is Nothing the cast yields
            ' Nothing instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult, which must later
        ''' go to the matching End method. The callback runs once the reply is in, and asyncState
        ''' comes back as that IAsyncResult's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_fensavo_transactions_central(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string names the blocking method, so the Begin path sends the same SOAP action,
            ' namespaces and parameter names as the synchronous call.
            Return Me.BeginInvoke("fensavo_get_fensavo_transactions_central", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult passed here should be the one returned by the matching Begin method of
        ''' this operation.
        ''' </summary>
        Public Function Endfensavo_get_fensavo_transactions_central(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet. It rethrows any fault or
            ' transport error, so exceptions from the Begin/End path appear here rather than in
            ' Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A handler then receives no marker
        ''' and cannot tell two such calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_fensavo_transactions_centralAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_fensavo_transactions_centralAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant: it returns at once and reports through the Completed event instead
        ''' of a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_fensavo_transactions_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_fensavo_transactions_centralOperationCompleted Is Nothing) Then
                ' The delegate is built on first use and stored in the field, so later calls reuse
                ' the same instance instead of allocating a new one each time.
                Me.fensavo_get_fensavo_transactions_centralOperationCompleted = AddressOf Me.Onfensavo_get_fensavo_transactions_centralOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context and, when the call ends
            ' with a result, an error or a cancellation, hands an InvokeCompletedEventArgs to the
            ' cached delegate on that context. In a Windows Forms app started from the UI thread,
            ' the handler therefore runs on the UI thread. Errors are not thrown to the caller but
            ' delivered in the argument's Error property.
            Me.InvokeAsync("fensavo_get_fensavo_transactions_central", New Object() {company_id, company_key}, Me.fensavo_get_fensavo_transactions_centralOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the async path. It runs once for each InvokeAsync call of this
        ''' operation and turns the library's untyped arguments into the operation's own event
        ''' arguments.
        ''' </summary>
        Private Sub Onfensavo_get_fensavo_transactions_centralOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the event's backing delegate and is Nothing while nobody
            ' has subscribed. In that case the cast and allocation are skipped and the result is
            ' dropped.
            If (Not (Me.fensavo_get_fensavo_transactions_centralCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. The caller's
                ' userState arrives as given, which is how one handler matches replies to the
                ' requests that caused them.
                RaiseEvent fensavo_get_fensavo_transactions_centralCompleted(Me, New fensavo_get_fensavo_transactions_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate operation from fensavo_get_fensavo_transactions_central and adds a
        ''' compress_transactions flag. The two string pieces join into one SoapAction, so nothing
        ''' may be added at the break.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_fensavo_transactions_central_2" & _ 
            "2_8_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_fensavo_transactions_central_22_8_0(ByVal company_id As String, ByVal company_key As String, ByVal compress_transactions As Boolean) As System.Data.DataSet
            ' The array now carries three items, with compress_transactions last. For example,
            ' (id, key, True) is serialized as company_id, company_key and compress_transactions
            ' child elements in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_fensavo_transactions_central_22_8_0", New Object() {company_id, company_key, compress_transactions})
            ' The reply is cast to DataSet exactly as in the two-argument operation; the flag
            ' changes nothing in how the result is read on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses the blocking method's name with the three-item array, so the Begin path sends the
        ''' same three-parameter request as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_get_fensavo_transactions_central_22_8_0(ByVal company_id As String, ByVal company_key As String, ByVal compress_transactions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_fensavo_transactions_central_22_8_0", New Object() {company_id, company_key, compress_transactions}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_fensavo_transactions_central_22_8_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows a fault or transport failure from the matching Begin call instead of
            ' returning a result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The two Async overloads differ only in userState; this one fills in Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_fensavo_transactions_central_22_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal compress_transactions As Boolean)
            Me.fensavo_get_fensavo_transactions_central_22_8_0Async(company_id, company_key, compress_transactions, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_fensavo_transactions_central_22_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal compress_transactions As Boolean, ByVal userState As Object)
            ' The delegate is cached per operation, separately from the one used by
            ' fensavo_get_fensavo_transactions_centralAsync.
            If (Me.fensavo_get_fensavo_transactions_central_22_8_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_fensavo_transactions_central_22_8_0OperationCompleted = AddressOf Me.Onfensavo_get_fensavo_transactions_central_22_8_0OperationCompleted
            End If
            ' The item count and order must match the blocking method's three parameters, because
            ' the request is built from that method's parameter list.
            Me.InvokeAsync("fensavo_get_fensavo_transactions_central_22_8_0", New Object() {company_id, company_key, compress_transactions}, Me.fensavo_get_fensavo_transactions_central_22_8_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_fensavo_transactions_central_22_8_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised, so a call started through either Async
            ' overload then finishes silently.
            If (Not (Me.fensavo_get_fensavo_transactions_central_22_8_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as sender, so a handler shared by several
                ' proxy instances can tell which one finished.
                RaiseEvent fensavo_get_fensavo_transactions_central_22_8_0Completed(Me, New fensavo_get_fensavo_transactions_central_22_8_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one record number with a status string and receives a single Boolean. What true or
        ''' false means is decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_fensavo_transactions_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_fensavo_transactions_central(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String) As Boolean
            ' The Integer record_no is boxed into the object array and sent as an int element. The
            ' order here is id, key, record_no, transfer_status, which differs from the scrap
            ' status update further down.
            Dim results() As Object = Me.Invoke("fensavo_update_fensavo_transactions_central", New Object() {company_id, company_key, record_no, transfer_status})
            ' The cast unboxes the returned Boolean. If element 0 were Nothing, VB would convert
            ' it to False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same four values in the same order, followed by the usual callback and state.
        ''' </summary>
        Public Function Beginfensavo_update_fensavo_transactions_central(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_fensavo_transactions_central", New Object() {company_id, company_key, record_no, transfer_status}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_fensavo_transactions_central(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' A server fault raised for this update surfaces here as an exception rather than as a
            ' False result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_fensavo_transactions_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String)
            Me.fensavo_update_fensavo_transactions_centralAsync(company_id, company_key, record_no, transfer_status, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_fensavo_transactions_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal userState As Object)
            If (Me.fensavo_update_fensavo_transactions_centralOperationCompleted Is Nothing) Then
                ' Each operation caches its own completion delegate, so this field is filled
                ' independently of the others.
                Me.fensavo_update_fensavo_transactions_centralOperationCompleted = AddressOf Me.Onfensavo_update_fensavo_transactions_centralOperationCompleted
            End If
            ' Returns immediately; the Boolean outcome is only available later, through the
            ' Completed event's arguments.
            Me.InvokeAsync("fensavo_update_fensavo_transactions_central", New Object() {company_id, company_key, record_no, transfer_status}, Me.fensavo_update_fensavo_transactions_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_fensavo_transactions_centralOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached.
            If (Not (Me.fensavo_update_fensavo_transactions_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the raw Results array, with the Boolean reply at index
                ' 0.
                RaiseEvent fensavo_update_fensavo_transactions_centralCompleted(Me, New fensavo_update_fensavo_transactions_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the same acknowledgement as fensavo_update_fensavo_transactions_central with
        ''' erp_response added as the last argument. Both operations stay callable side by side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_fensavo_transactions_central_2" & _ 
            "0_0_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_fensavo_transactions_central_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal erp_response As String) As Boolean
            ' Five items, with erp_response last, following the signature; the first four keep the
            ' order of the four-argument update.
            Dim results() As Object = Me.Invoke("fensavo_update_fensavo_transactions_central_20_0_23", New Object() {company_id, company_key, record_no, transfer_status, erp_response})
            ' As with the other Boolean replies, a Nothing element would convert to False here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same five values before callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_fensavo_transactions_central_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal erp_response As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_fensavo_transactions_central_20_0_23", New Object() {company_id, company_key, record_no, transfer_status, erp_response}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_fensavo_transactions_central_20_0_23(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any error, then reads the Boolean from element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_fensavo_transactions_central_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal erp_response As String)
            Me.fensavo_update_fensavo_transactions_central_20_0_23Async(company_id, company_key, record_no, transfer_status, erp_response, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_fensavo_transactions_central_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal transfer_status As String, ByVal erp_response As String, ByVal userState As Object)
            ' Lazily creates and caches this operation's own completion delegate on the first
            ' async call.
            If (Me.fensavo_update_fensavo_transactions_central_20_0_23OperationCompleted Is Nothing) Then
                Me.fensavo_update_fensavo_transactions_central_20_0_23OperationCompleted = AddressOf Me.Onfensavo_update_fensavo_transactions_central_20_0_23OperationCompleted
            End If
            ' Both update operations can be in flight on one proxy at once, since each reports
            ' through its own delegate and event.
            Me.InvokeAsync("fensavo_update_fensavo_transactions_central_20_0_23", New Object() {company_id, company_key, record_no, transfer_status, erp_response}, Me.fensavo_update_fensavo_transactions_central_20_0_23OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_fensavo_transactions_central_20_0_23OperationCompleted(ByVal arg As Object)
            ' No subscriber means the completion is ignored.
            If (Not (Me.fensavo_update_fensavo_transactions_central_20_0_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancellation and errors arrive in the same event, so a handler should check
                ' Cancelled and Error before reading the result.
                RaiseEvent fensavo_update_fensavo_transactions_central_20_0_23Completed(Me, New fensavo_update_fensavo_transactions_central_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a machine_id string and a compress_records flag but returns only a Boolean, so no
        ''' records come back through this call's return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_download_company_scrap_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_download_company_scrap_central(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean) As Boolean
            ' Four items: the two identifying strings, machine_id as a third string, then the
            ' Boolean flag.
            Dim results() As Object = Me.Invoke("fensavo_download_company_scrap_central", New Object() {company_id, company_key, machine_id, compress_records})
            ' The Boolean is unboxed from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_download_company_scrap_central(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values in signature order, then callback and state.
            Return Me.BeginInvoke("fensavo_download_company_scrap_central", New Object() {company_id, company_key, machine_id, compress_records}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_download_company_scrap_central(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Exceptions from the request surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_download_company_scrap_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean)
            ' Nothing is passed as userState.
            Me.fensavo_download_company_scrap_centralAsync(company_id, company_key, machine_id, compress_records, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_download_company_scrap_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal userState As Object)
            If (Me.fensavo_download_company_scrap_centralOperationCompleted Is Nothing) Then
                ' The delegate is built once per proxy instance and reused on later calls.
                Me.fensavo_download_company_scrap_centralOperationCompleted = AddressOf Me.Onfensavo_download_company_scrap_centralOperationCompleted
            End If
            ' The result and any error are delivered later through this operation's Completed
            ' event.
            Me.InvokeAsync("fensavo_download_company_scrap_central", New Object() {company_id, company_key, machine_id, compress_records}, Me.fensavo_download_company_scrap_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_download_company_scrap_centralOperationCompleted(ByVal arg As Object)
            ' Without a handler the completion is dropped.
            If (Not (Me.fensavo_download_company_scrap_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged into the typed arguments.
                RaiseEvent fensavo_download_company_scrap_centralCompleted(Me, New fensavo_download_company_scrap_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two identifying strings and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_scrap_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_scrap_central(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-item array, so this request carries no machine or filter parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_company_scrap_central", New Object() {company_id, company_key})
            ' A reference cast, so a Nothing in element 0 comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_scrap_central(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with the End method below.
            Return Me.BeginInvoke("fensavo_get_company_scrap_central", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_scrap_central(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_scrap_centralAsync(ByVal company_id As String, ByVal company_key As String)
            ' Nothing is passed as userState.
            Me.fensavo_get_company_scrap_centralAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_scrap_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_scrap_centralOperationCompleted Is Nothing) Then
                ' Cached on first use.
                Me.fensavo_get_company_scrap_centralOperationCompleted = AddressOf Me.Onfensavo_get_company_scrap_centralOperationCompleted
            End If
            ' Starts the request and returns at once.
            Me.InvokeAsync("fensavo_get_company_scrap_central", New Object() {company_id, company_key}, Me.fensavo_get_company_scrap_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_scrap_centralOperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber before building arguments.
            If (Not (Me.fensavo_get_company_scrap_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the DataSet in Results(0).
                RaiseEvent fensavo_get_company_scrap_centralCompleted(Me, New fensavo_get_company_scrap_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here record_no comes last, after status and erp_response, while in the transaction
        ''' updates it comes before the status. Code moved between the two must reorder its
        ''' arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_company_scrap_status_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_company_scrap_status_central(ByVal company_id As String, ByVal company_key As String, ByVal status As String, ByVal erp_response As String, ByVal record_no As Integer) As Boolean
            ' The array mirrors that signature: id, key, status, erp_response, record_no.
            Dim results() As Object = Me.Invoke("fensavo_update_company_scrap_status_central", New Object() {company_id, company_key, status, erp_response, record_no})
            ' The Boolean reply is unboxed from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_company_scrap_status_central(ByVal company_id As String, ByVal company_key As String, ByVal status As String, ByVal erp_response As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the same five-value order.
            Return Me.BeginInvoke("fensavo_update_company_scrap_status_central", New Object() {company_id, company_key, status, erp_response, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_company_scrap_status_central(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Failures from the request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_company_scrap_status_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal status As String, ByVal erp_response As String, ByVal record_no As Integer)
            ' Nothing is passed as userState, keeping the same five-value order.
            Me.fensavo_update_company_scrap_status_centralAsync(company_id, company_key, status, erp_response, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_company_scrap_status_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal status As String, ByVal erp_response As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_company_scrap_status_centralOperationCompleted Is Nothing) Then
                ' This operation gets its own delegate field, so it is not tied to the transaction
                ' update handlers.
                Me.fensavo_update_company_scrap_status_centralOperationCompleted = AddressOf Me.Onfensavo_update_company_scrap_status_centralOperationCompleted
            End If
            ' The arguments go in the same order as in the blocking call.
            Me.InvokeAsync("fensavo_update_company_scrap_status_central", New Object() {company_id, company_key, status, erp_response, record_no}, Me.fensavo_update_company_scrap_status_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_company_scrap_status_centralOperationCompleted(ByVal arg As Object)
            ' Returns silently when nobody listens.
            If (Not (Me.fensavo_update_company_scrap_status_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this proxy and UserState is the caller's token.
                RaiseEvent fensavo_update_company_scrap_status_centralCompleted(Me, New fensavo_update_company_scrap_status_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Despite the name, the reply is typed as a DataSet rather than a number, so callers read
        ''' what it reports out of the returned tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_scrap_queue_length_central", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_scrap_queue_length_central(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the identifying strings are sent.
            Dim results() As Object = Me.Invoke("fensavo_get_company_scrap_queue_length_central", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_scrap_queue_length_central(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with the End method below.
            Return Me.BeginInvoke("fensavo_get_company_scrap_queue_length_central", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_scrap_queue_length_central(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_scrap_queue_length_centralAsync(ByVal company_id As String, ByVal company_key As String)
            ' Nothing is passed as userState.
            Me.fensavo_get_company_scrap_queue_length_centralAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_scrap_queue_length_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_scrap_queue_length_centralOperationCompleted Is Nothing) Then
                ' Cached once and reused afterwards.
                Me.fensavo_get_company_scrap_queue_length_centralOperationCompleted = AddressOf Me.Onfensavo_get_company_scrap_queue_length_centralOperationCompleted
            End If
            ' Completion is reported through the event, not a return value.
            Me.InvokeAsync("fensavo_get_company_scrap_queue_length_central", New Object() {company_id, company_key}, Me.fensavo_get_company_scrap_queue_length_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_scrap_queue_length_centralOperationCompleted(ByVal arg As Object)
            ' Without a subscriber no arguments are built.
            If (Not (Me.fensavo_get_company_scrap_queue_length_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reply sits in the forwarded Results array.
                RaiseEvent fensavo_get_company_scrap_queue_length_centralCompleted(Me, New fensavo_get_company_scrap_queue_length_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' special_function is an Integer sent as is. The reply is one Boolean, not a breakdown by
        ''' machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_sf_active_on_any_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_sf_active_on_any_machine(ByVal company_id As String, ByVal company_key As String, ByVal special_function As Integer) As Boolean
            ' Three items: two strings, then the Integer.
            Dim results() As Object = Me.Invoke("fensavo_is_sf_active_on_any_machine", New Object() {company_id, company_key, special_function})
            ' Unboxes the Boolean; a Nothing element would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_is_sf_active_on_any_machine(ByVal company_id As String, ByVal company_key As String, ByVal special_function As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values, then callback and state.
            Return Me.BeginInvoke("fensavo_is_sf_active_on_any_machine", New Object() {company_id, company_key, special_function}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_is_sf_active_on_any_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_is_sf_active_on_any_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal special_function As Integer)
            ' Nothing is passed as userState.
            Me.fensavo_is_sf_active_on_any_machineAsync(company_id, company_key, special_function, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_is_sf_active_on_any_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal special_function As Integer, ByVal userState As Object)
            If (Me.fensavo_is_sf_active_on_any_machineOperationCompleted Is Nothing) Then
                ' Delegate created on first use.
                Me.fensavo_is_sf_active_on_any_machineOperationCompleted = AddressOf Me.Onfensavo_is_sf_active_on_any_machineOperationCompleted
            End If
            ' Returns at once; the answer arrives with the Completed event.
            Me.InvokeAsync("fensavo_is_sf_active_on_any_machine", New Object() {company_id, company_key, special_function}, Me.fensavo_is_sf_active_on_any_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_sf_active_on_any_machineOperationCompleted(ByVal arg As Object)
            ' Completion is ignored without a handler.
            If (Not (Me.fensavo_is_sf_active_on_any_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer travels inside the forwarded Results array.
                RaiseEvent fensavo_is_sf_active_on_any_machineCompleted(Me, New fensavo_is_sf_active_on_any_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals: "...product" &amp; "ion_today" joins to
        ''' "...production_today", the same ending as the name given to Invoke below. Any character
        ''' inserted at the split would change the SOAPAction that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_calculate_planned_and_possible_product" & _ 
            "ion_today", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_calculate_planned_and_possible_production_today(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The unbroken method name here must equal this method's own name for Invoke to find
            ' it.
            Dim results() As Object = Me.Invoke("fensavo_calculate_planned_and_possible_production_today", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_calculate_planned_and_possible_production_today(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form uses the same unbroken name.
            Return Me.BeginInvoke("fensavo_calculate_planned_and_possible_production_today", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_calculate_planned_and_possible_production_today(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits and rethrows any failure before casting element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_calculate_planned_and_possible_production_todayAsync(ByVal company_id As String, ByVal company_key As String)
            ' Nothing is passed as userState.
            Me.fensavo_calculate_planned_and_possible_production_todayAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_calculate_planned_and_possible_production_todayAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_calculate_planned_and_possible_production_todayOperationCompleted Is Nothing) Then
                ' Cached on first use.
                Me.fensavo_calculate_planned_and_possible_production_todayOperationCompleted = AddressOf Me.Onfensavo_calculate_planned_and_possible_production_todayOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("fensavo_calculate_planned_and_possible_production_today", New Object() {company_id, company_key}, Me.fensavo_calculate_planned_and_possible_production_todayOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_calculate_planned_and_possible_production_todayOperationCompleted(ByVal arg As Object)
            ' Skips the work when no one listens.
            If (Not (Me.fensavo_calculate_planned_and_possible_production_todayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reply is carried in the forwarded Results array.
                RaiseEvent fensavo_calculate_planned_and_possible_production_todayCompleted(Me, New fensavo_calculate_planned_and_possible_production_todayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two identifying strings in, a DataSet out, like the other read operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_narrow_log_tables", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_narrow_log_tables(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array carries only the two strings.
            Dim results() As Object = Me.Invoke("fensavo_get_narrow_log_tables", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_narrow_log_tables(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with the End method below.
            Return Me.BeginInvoke("fensavo_get_narrow_log_tables", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_narrow_log_tables(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_narrow_log_tablesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the overload that also takes userState, passing Nothing.
            Me.fensavo_get_narrow_log_tablesAsync(company_id, company_key, Nothing)
        End Sub
        
    End Class
    
End Namespace
