' Makes client-side SOAP calls to a set of overview, priority, day and transaction-status
' operations through the SoapHttpClientProtocol base class, and hands back a DataSet or a String
' from each reply. Every call names its operation with a string. The synchronous form blocks in
' Invoke. The Begin/End pair splits the same request around an IAsyncResult. The ...Async
' overloads start a call whose outcome returns through a private completion handler that raises a
' public ...Completed event. The completion delegates live in fields of the partial class; each is
' created on first use and reused by later calls.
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
        ''' Starts the machine overview call without blocking and returns at once; the outcome
        ''' arrives later through fensavo_get_overview_machineCompleted. userState is handed back
        ''' unchanged in the event arguments, so a caller running several of these at once can give
        ''' each call its own object to tell the replies apart and to name that call in CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and stored in
            ' the field, so later calls reuse the same delegate instead of creating a new one.
            If (Me.fensavo_get_overview_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_machineOperationCompleted = AddressOf Me.Onfensavo_get_overview_machineOperationCompleted
            End If
            ' The three values are boxed into an Object array whose order must follow the
            ' operation's declared parameters. Swapping company_id and company_key here would send
            ' each under the other's element name, and nothing on this side would report it.
            Me.InvokeAsync("fensavo_get_overview_machine", New Object() {company_id, company_key, strType}, Me.fensavo_get_overview_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the asynchronous call, with arg holding the outcome.
        ''' It only forwards that outcome into the typed event and does not read the result itself.
        ''' </summary>
        Private Sub Onfensavo_get_overview_machineOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field stays Nothing while no handler is attached. In that
            ' case the outcome, including any error it carries, is dropped without notice.
            If (Not (Me.fensavo_get_overview_machineCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, which carries
                ' the result array, the error, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied into the operation's own event-args type. A failed or
                ' cancelled call still raises the event, with Error or Cancelled set rather than a
                ' usable result.
                RaiseEvent fensavo_get_overview_machineCompleted(Me, New fensavo_get_overview_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style puts the three parameters as child elements inside
        ''' one request element named after the operation, in the request namespace given here. The
        ''' reply is read from the matching response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_finished_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_finished_orders(ByVal company_id As String, ByVal company_key As String, ByVal strType As String) As System.Data.DataSet
            ' Invoke finds this class's method with the SOAP attribute by the name string,
            ' serializes the array against that method's parameters, and blocks until the reply is
            ' parsed. A SOAP fault is thrown as a SoapException and a transport failure as a
            ' WebException, so nothing is returned in those cases.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_finished_orders", New Object() {company_id, company_key, strType})
            ' The reply's return value sits at index 0. The cast yields Nothing if the service
            ' sent no data set, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request as the synchronous call but returns at once with an IAsyncResult.
        ''' callback, if given, runs when the reply is in, and asyncState comes back on that
        ''' IAsyncResult; the DataSet or the error is only obtained by calling
        ''' Endfensavo_get_overview_finished_orders with it.
        ''' </summary>
        Public Function Beginfensavo_get_overview_finished_orders(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_overview_finished_orders", New Object() {company_id, company_key, strType}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call has finished. Pass only the IAsyncResult returned by
        ''' Beginfensavo_get_overview_finished_orders. A result from another operation is read
        ''' against that operation's reply.
        ''' </summary>
        Public Function Endfensavo_get_overview_finished_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Errors from the call surface from EndInvoke above, not here. The cast only turns the
            ' first reply value into a DataSet, giving Nothing when the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with userState set to Nothing, so the completed event's
        ''' UserState is Nothing and calls started this way cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_finished_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String)
            Me.fensavo_get_overview_finished_ordersAsync(company_id, company_key, strType, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_overview_finished_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal userState As Object)
            ' Same lazy setup as the machine overview: the field is filled once with a delegate to
            ' the private handler below and reused afterwards.
            If (Me.fensavo_get_overview_finished_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_finished_ordersOperationCompleted = AddressOf Me.Onfensavo_get_overview_finished_ordersOperationCompleted
            End If
            ' Returns at once. The element order company_id, company_key, strType mirrors the
            ' synchronous method above, whose parameter list the base class uses to build the
            ' request.
            Me.InvokeAsync("fensavo_get_overview_finished_orders", New Object() {company_id, company_key, strType}, Me.fensavo_get_overview_finished_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the asynchronous finished-orders call. It turns the generic
        ''' completion data into fensavo_get_overview_finished_ordersCompleted and does nothing when
        ''' that event has no handler.
        ''' </summary>
        Private Sub Onfensavo_get_overview_finished_ordersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_overview_finished_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Success, fault and cancellation all raise the event in the same way, so handlers
                ' must check the error and cancelled values before using the result.
                RaiseEvent fensavo_get_overview_finished_ordersCompleted(Me, New fensavo_get_overview_finished_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same shape as fensavo_get_overview_finished_orders, with intDays as a
        ''' fourth element. Integer cannot be Nothing, so that element is always sent. Nothing here
        ''' checks the value's range or sign.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_finished_orders_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_finished_orders_2(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer) As System.Data.DataSet
            ' intDays is boxed into the Object array like the strings. For example, 7 is written
            ' as the text 7 in the intDays element of the request.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_finished_orders_2", New Object() {company_id, company_key, strType, intDays})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the four-parameter call. Only the Object array reaches the service;
        ''' callback and asyncState stay in this client.
        ''' </summary>
        Public Function Beginfensavo_get_overview_finished_orders_2(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_overview_finished_orders_2", New Object() {company_id, company_key, strType, intDays}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_get_overview_finished_orders_2. EndInvoke waits
        ''' if the call is still running and rethrows its fault or transport error.
        ''' </summary>
        Public Function Endfensavo_get_overview_finished_orders_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the five-argument overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_finished_orders_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer)
            Me.fensavo_get_overview_finished_orders_2Async(company_id, company_key, strType, intDays, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_overview_finished_orders_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer, ByVal userState As Object)
            If (Me.fensavo_get_overview_finished_orders_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_finished_orders_2OperationCompleted = AddressOf Me.Onfensavo_get_overview_finished_orders_2OperationCompleted
            End If
            ' Uses its own completion field and handler, so a finished _2 call raises
            ' fensavo_get_overview_finished_orders_2Completed and not the event of the
            ' three-parameter operation.
            Me.InvokeAsync("fensavo_get_overview_finished_orders_2", New Object() {company_id, company_key, strType, intDays}, Me.fensavo_get_overview_finished_orders_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the _2 outcome to its completed event, and only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_overview_finished_orders_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_overview_finished_orders_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_overview_finished_orders_2Completed(Me, New fensavo_get_overview_finished_orders_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Running-orders request with the same wrapped literal layout and the same three string
        ''' parameters as the finished-orders operation, under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_running_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal strType As String) As System.Data.DataSet
            ' Blocks until the service answers. On a fault, Invoke throws and the Return below is
            ' never reached.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_running_orders", New Object() {company_id, company_key, strType})
            ' The cast gives Nothing if the reply carried no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns at once. Pair it with Endfensavo_get_overview_running_orders to get the DataSet,
        ''' or the error if the call failed.
        ''' </summary>
        Public Function Beginfensavo_get_overview_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_overview_running_orders", New Object() {company_id, company_key, strType}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by Beginfensavo_get_overview_running_orders if it is still
        ''' running, then rethrows any fault or reads the first reply value.
        ''' </summary>
        Public Function Endfensavo_get_overview_running_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String)
            Me.fensavo_get_overview_running_ordersAsync(company_id, company_key, strType, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_overview_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal userState As Object)
            ' The delegate field is set on the first asynchronous running-orders call and reused
            ' for every later one.
            If (Me.fensavo_get_overview_running_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_running_ordersOperationCompleted = AddressOf Me.Onfensavo_get_overview_running_ordersOperationCompleted
            End If
            ' The array order must stay company_id, company_key, strType to match the synchronous
            ' method above.
            Me.InvokeAsync("fensavo_get_overview_running_orders", New Object() {company_id, company_key, strType}, Me.fensavo_get_overview_running_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_overview_running_ordersCompleted with the outcome when a handler is
        ''' attached; otherwise the outcome is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_overview_running_ordersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_overview_running_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_overview_running_ordersCompleted(Me, New fensavo_get_overview_running_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap overview request: same wrapped literal layout and same three string parameters as
        ''' the running and finished order overviews, sent under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_scrap", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_scrap(ByVal company_id As String, ByVal company_key As String, ByVal strType As String) As System.Data.DataSet
            ' Blocking call; any fault or network error is thrown from here.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_scrap", New Object() {company_id, company_key, strType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the scrap overview without blocking. Only Endfensavo_get_overview_scrap reads the
        ''' DataSet back out.
        ''' </summary>
        Public Function Beginfensavo_get_overview_scrap(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_overview_scrap", New Object() {company_id, company_key, strType}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the scrap call started by the matching Begin method is done, and rethrows
        ''' its error if it failed.
        ''' </summary>
        Public Function Endfensavo_get_overview_scrap(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String)
            Me.fensavo_get_overview_scrapAsync(company_id, company_key, strType, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_overview_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal userState As Object)
            ' First asynchronous scrap call creates the delegate; later calls reuse it.
            If (Me.fensavo_get_overview_scrapOperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_scrapOperationCompleted = AddressOf Me.Onfensavo_get_overview_scrapOperationCompleted
            End If
            ' The reply is delivered through Onfensavo_get_overview_scrapOperationCompleted, not
            ' returned here.
            Me.InvokeAsync("fensavo_get_overview_scrap", New Object() {company_id, company_key, strType}, Me.fensavo_get_overview_scrapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the scrap outcome to fensavo_get_overview_scrapCompleted when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_overview_scrapOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_overview_scrapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_overview_scrapCompleted(Me, New fensavo_get_overview_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same shape as fensavo_get_overview_scrap, with intDays added in fourth
        ''' position, always sent and unchecked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_scrap_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_scrap_2(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer) As System.Data.DataSet
            ' intDays goes fourth in the array, after strType, matching the declared parameter
            ' order of this method.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_scrap_2", New Object() {company_id, company_key, strType, intDays})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the scrap _2 call. The four request values are followed by the callback
        ''' and state, which stay local to this client.
        ''' </summary>
        Public Function Beginfensavo_get_overview_scrap_2(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_overview_scrap_2", New Object() {company_id, company_key, strType, intDays}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only the IAsyncResult from Beginfensavo_get_overview_scrap_2. It waits if needed
        ''' and rethrows any fault.
        ''' </summary>
        Public Function Endfensavo_get_overview_scrap_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_scrap_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer)
            Me.fensavo_get_overview_scrap_2Async(company_id, company_key, strType, intDays, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_overview_scrap_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal intDays As Integer, ByVal userState As Object)
            ' Has its own delegate field, separate from the three-parameter scrap call, so the two
            ' completions never share a handler.
            If (Me.fensavo_get_overview_scrap_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_overview_scrap_2OperationCompleted = AddressOf Me.Onfensavo_get_overview_scrap_2OperationCompleted
            End If
            ' The reply reaches fensavo_get_overview_scrap_2Completed through the handler below.
            Me.InvokeAsync("fensavo_get_overview_scrap_2", New Object() {company_id, company_key, strType, intDays}, Me.fensavo_get_overview_scrap_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the scrap _2 outcome, including error and cancellation, to its event when a
        ''' handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_overview_scrap_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_overview_scrap_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_overview_scrap_2Completed(Me, New fensavo_get_overview_scrap_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter here is priority rather than strType, and it is sent in an element
        ''' of that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_priority_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_priority_overview(ByVal company_id As String, ByVal company_key As String, ByVal priority As String) As System.Data.DataSet
            ' Blocks until the priority overview reply is parsed; faults are thrown instead of
            ' returned.
            Dim results() As Object = Me.Invoke("fensavo_get_priority_overview", New Object() {company_id, company_key, priority})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the priority overview without blocking. The DataSet is read later with
        ''' Endfensavo_get_priority_overview.
        ''' </summary>
        Public Function Beginfensavo_get_priority_overview(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_priority_overview", New Object() {company_id, company_key, priority}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the priority call if it is still running and rethrows any error it raised.
        ''' </summary>
        Public Function Endfensavo_get_priority_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Calls the overload below with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_priority_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal priority As String)
            Me.fensavo_get_priority_overviewAsync(company_id, company_key, priority, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_priority_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal userState As Object)
            ' Creates the priority completion delegate once and keeps it in its field.
            If (Me.fensavo_get_priority_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_priority_overviewOperationCompleted = AddressOf Me.Onfensavo_get_priority_overviewOperationCompleted
            End If
            ' Array order company_id, company_key, priority matches the synchronous method's
            ' parameters.
            Me.InvokeAsync("fensavo_get_priority_overview", New Object() {company_id, company_key, priority}, Me.fensavo_get_priority_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_priority_overviewCompleted with the outcome when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_priority_overviewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_priority_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_priority_overviewCompleted(Me, New fensavo_get_priority_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from fensavo_get_priority_overview. It adds who as a fourth
        ''' element, and the SOAPAction and operation name both change with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_priority_overview_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_priority_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String) As System.Data.DataSet
            ' who is appended after priority, so the request carries four elements in this order.
            Dim results() As Object = Me.Invoke("fensavo_get_priority_overview_3_0", New Object() {company_id, company_key, priority, who})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the 3_0 call. Pair it only with Endfensavo_get_priority_overview_3_0.
        ''' </summary>
        Public Function Beginfensavo_get_priority_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_priority_overview_3_0", New Object() {company_id, company_key, priority, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the 3_0 call completes and rethrows any fault or transport error from it.
        ''' </summary>
        Public Function Endfensavo_get_priority_overview_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_priority_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String)
            Me.fensavo_get_priority_overview_3_0Async(company_id, company_key, priority, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_priority_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal userState As Object)
            ' The 3_0 operation keeps its own completion field, apart from
            ' fensavo_get_priority_overview.
            If (Me.fensavo_get_priority_overview_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_priority_overview_3_0OperationCompleted = AddressOf Me.Onfensavo_get_priority_overview_3_0OperationCompleted
            End If
            ' Four values in the same order as the synchronous 3_0 method.
            Me.InvokeAsync("fensavo_get_priority_overview_3_0", New Object() {company_id, company_key, priority, who}, Me.fensavo_get_priority_overview_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the 3_0 outcome to fensavo_get_priority_overview_3_0Completed when that event
        ''' has a handler.
        ''' </summary>
        Private Sub Onfensavo_get_priority_overview_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_priority_overview_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_priority_overview_3_0Completed(Me, New fensavo_get_priority_overview_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the 3_0 request with strTime_span as a fifth element. It is a String passed
        ''' through as given, so its format is the caller's to choose.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_priority_overview_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_priority_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal strTime_span As String) As System.Data.DataSet
            ' Five request values in declared order; the call blocks and throws on a fault.
            Dim results() As Object = Me.Invoke("fensavo_get_priority_overview_3_0_R", New Object() {company_id, company_key, priority, who, strTime_span})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the _R call. The five request values are followed by callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_priority_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal strTime_span As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_priority_overview_3_0_R", New Object() {company_id, company_key, priority, who, strTime_span}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the _R call, or rethrows its error, once the call started by
        ''' the matching Begin method has finished.
        ''' </summary>
        Public Function Endfensavo_get_priority_overview_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_priority_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal strTime_span As String)
            Me.fensavo_get_priority_overview_3_0_RAsync(company_id, company_key, priority, who, strTime_span, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_priority_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal priority As String, ByVal who As String, ByVal strTime_span As String, ByVal userState As Object)
            ' The _R completion delegate is made on first use and reused.
            If (Me.fensavo_get_priority_overview_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_priority_overview_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_priority_overview_3_0_ROperationCompleted
            End If
            ' Array order must match the synchronous _R method: company_id, company_key, priority,
            ' who, strTime_span.
            Me.InvokeAsync("fensavo_get_priority_overview_3_0_R", New Object() {company_id, company_key, priority, who, strTime_span}, Me.fensavo_get_priority_overview_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the _R outcome to its completed event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_priority_overview_3_0_ROperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_priority_overview_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_priority_overview_3_0_RCompleted(Me, New fensavo_get_priority_overview_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' start_date and stop_date are Date values, so the XML serializer writes them as
        ''' xs:dateTime text. A value of Kind Utc gets a Z suffix, Local gets the machine's offset,
        ''' and Unspecified gets none. Nothing here checks that start_date comes before stop_date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_my_day", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_my_day(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' machine_id sits third, ahead of the two dates. The Date values are boxed into the
            ' array unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_my_day", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the my-day call, with the same five values and the same date handling as
        ''' the synchronous form.
        ''' </summary>
        Public Function Beginfensavo_get_my_day(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_my_day", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the my-day call is done and rethrows its fault or transport error.
        ''' </summary>
        Public Function Endfensavo_get_my_day(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_dayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_my_dayAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_my_dayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Creates the my-day completion delegate once and stores it for reuse.
            If (Me.fensavo_get_my_dayOperationCompleted Is Nothing) Then
                Me.fensavo_get_my_dayOperationCompleted = AddressOf Me.Onfensavo_get_my_dayOperationCompleted
            End If
            ' Sends the same five values as the synchronous method, in the same order.
            Me.InvokeAsync("fensavo_get_my_day", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_my_dayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_my_dayCompleted with the outcome when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_my_dayOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_my_dayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_my_dayCompleted(Me, New fensavo_get_my_dayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike fensavo_get_my_day, the dates here are String values sent exactly as given, so
        ''' their format is entirely up to the caller and no time zone conversion takes place.
        ''' choice is an Integer and is always present in the request. The reply is a single string
        ''' rather than a data set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_transaction_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_transaction_status(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String) As String
            ' choice goes third, between company_key and machine_id; machine_id, the two date
            ' strings, stop_reason, status and who follow. The Begin and Async forms keep this
            ' nine-value order.
            Dim results() As Object = Me.Invoke("fensavo_update_transaction_status", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who})
            ' The cast gives Nothing if the reply carried no string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the update. The nine request values are followed by callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_transaction_status(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_transaction_status", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the update call ends and throws any fault or transport error from it.
        ''' Use only the IAsyncResult returned by Beginfensavo_update_transaction_status.
        ''' </summary>
        Public Function Endfensavo_update_transaction_status(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Turns the first reply value into the returned String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the ten-argument overload below.
        ''' </summary>
        Public Overloads Sub fensavo_update_transaction_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String)
            Me.fensavo_update_transaction_statusAsync(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_transaction_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String, ByVal userState As Object)
            ' The update call creates its completion delegate on first use and reuses it
            ' afterwards.
            If (Me.fensavo_update_transaction_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_transaction_statusOperationCompleted = AddressOf Me.Onfensavo_update_transaction_statusOperationCompleted
            End If
            ' Sends the same nine values in the same order as the synchronous update method; the
            ' reply comes back through the handler below.
            Me.InvokeAsync("fensavo_update_transaction_status", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who}, Me.fensavo_update_transaction_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the update outcome to fensavo_update_transaction_statusCompleted when a handler
        ''' is attached. Without one, a failed update goes unreported.
        ''' </summary>
        Private Sub Onfensavo_update_transaction_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_transaction_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_transaction_statusCompleted(Me, New fensavo_update_transaction_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same parameters and returns the same type as
        ''' fensavo_update_transaction_status, but it is a distinct SOAP operation with its own
        ''' SOAPAction. Calling one in place of the other reaches a different operation on the
        ''' service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_transaction_status_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_transaction_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String) As String
            ' Nine values in the same order as fensavo_update_transaction_status; only the
            ' operation name string differs.
            Dim results() As Object = Me.Invoke("fensavo_update_transaction_status_3_0_S", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who})
            ' Returns the first reply value as a String, or Nothing when the reply held none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the 3_0_S update. Its result is read back only through
        ''' Endfensavo_update_transaction_status_3_0_S.
        ''' </summary>
        Public Function Beginfensavo_update_transaction_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal status As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_transaction_status_3_0_S", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, status, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by Beginfensavo_update_transaction_status_3_0_S.
        ''' Exceptions from the call are thrown here.
        ''' </summary>
        Public Function Endfensavo_update_transaction_status_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first reply value to the returned String.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
