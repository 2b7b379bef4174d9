' Client-side calls to a SOAP web service: each remote operation is offered as a blocking call, a
' Begin/End pair and an event-based Async call, and all of them hand their arguments by position
' to the base SoapHttpClientProtocol under one operation name string. Only the blocking method
' carries the SoapDocumentMethod attribute with the action and namespaces. The Begin, End and
' Async forms reuse that attribute because the base class finds the SOAP metadata by that same
' name. For the event form, the Async method lazily stores a callback delegate in a per-operation
' field. The base class calls that delegate when the reply arrives, and the callback wraps the
' outcome in a typed event-args object and raises the matching Completed event. Each reply is read
' from the first slot of the result array and cast to a DataSet or a String.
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
        ''' Starts the operation without blocking and returns at once. userState comes back in the
        ''' Completed event so a handler can tell overlapping calls apart. The base class refuses a
        ''' second outstanding call that reuses a non-null userState still in flight, so overlapping
        ''' calls need distinct state objects or Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_started_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal include_finished As Boolean, ByVal userState As Object)
            ' The delegate is built once, on the first Async call, and kept in the field. Later
            ' calls reuse the same callback rather than allocating a new one each time.
            If (Me.fensavo_get_assembly_started_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_started_ordersOperationCompleted = AddressOf Me.Onfensavo_get_assembly_started_ordersOperationCompleted
            End If
            ' The array order must match the parameter order of the attributed method, since the
            ' base class maps values to elements by position. include_finished travels as a
            ' boolean element, not as text.
            Me.InvokeAsync("fensavo_get_assembly_started_orders", New Object() {company_id, company_key, machine_id, include_finished}, Me.fensavo_get_assembly_started_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, on the synchronization context
        ''' captured when InvokeAsync was called. For a Windows Forms or WPF caller, that context is
        ''' the UI thread, so handlers may touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_get_assembly_started_ordersOperationCompleted(ByVal arg As Object)
            ' Checking the event's backing delegate skips building event args when no handler is
            ' attached. In that case the reply, including any error it carries, is silently
            ' dropped.
            If (Not (Me.fensavo_get_assembly_started_ordersCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object because the base class passes it through a
                ' SendOrPostCallback. The cast exposes the raw result array, the error, the cancel
                ' flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of a usable result when the request failed or the server
                ' returned a SOAP fault. Cancelled is set when CancelAsync stopped the call with
                ' the same userState.
                RaiseEvent fensavo_get_assembly_started_ordersCompleted(Me, New fensavo_get_assembly_started_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal use and wrapped parameters, the request body is one element named after the
        ''' operation. Inside it is one child element per parameter, named after that parameter, so
        ''' renaming a parameter here changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_assembly_started_order", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assembly_started_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives or the request times out. A
            ' server fault surfaces as a SoapException thrown from this line, and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_started_order", New Object() {company_id, company_key, record_no})
            ' The return value is the first element of the result array. A nil or absent result
            ' casts to Nothing rather than to an empty DataSet, so callers should test for Nothing
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call on the IAsyncResult pattern. callback fires when the reply is in, and
        ''' asyncState becomes IAsyncResult.AsyncState. Each Begin needs a matching End to collect
        ''' the result and release the request.
        ''' </summary>
        Public Function Beginfensavo_get_assembly_started_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_assembly_started_order", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished yet. Any failure from the request is rethrown here,
        ''' not from the Begin call or inside the callback.
        ''' </summary>
        Public Function Endfensavo_get_assembly_started_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, which lets several of these calls be outstanding at once.
        ''' The trade-off is that the Completed handler gets no per-call tag to match replies to
        ''' requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_assembly_started_orderAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The name string must equal the name of the attributed synchronous method. If the two
        ''' differ, the base class cannot find the SOAP action and namespaces and the call fails
        ''' before anything is sent.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_assembly_started_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_started_orderOperationCompleted = AddressOf Me.Onfensavo_get_assembly_started_orderOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_assembly_started_order", New Object() {company_id, company_key, record_no}, Me.fensavo_get_assembly_started_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same relay as the other completion callbacks; the typed args object is built here only
        ''' when someone is listening.
        ''' </summary>
        Private Sub Onfensavo_get_assembly_started_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_assembly_started_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_assembly_started_orderCompleted(Me, New fensavo_get_assembly_started_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split over two source lines only by string concatenation. The two
        ''' halves form one URI ending in the full operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_assembly_started_orders_instructi"& _ 
            "ons", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assembly_started_orders_instructions(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer) As System.Data.DataSet
            ' order_no goes over the wire as a 32-bit integer element. The request layout differs
            ' from the single started-order lookup only in that parameter's name, so the element
            ' name tells the server which value it got.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_started_orders_instructions", New Object() {company_id, company_key, order_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for the instructions lookup; the argument array here must stay in step with
        ''' the one in the blocking method.
        ''' </summary>
        Public Function Beginfensavo_get_assembly_started_orders_instructions(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_assembly_started_orders_instructions", New Object() {company_id, company_key, order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the finished call, or throws the error the request ended with.
        ''' </summary>
        Public Function Endfensavo_get_assembly_started_orders_instructions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so overlapping calls are allowed but
        ''' cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_started_orders_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer)
            Me.fensavo_get_assembly_started_orders_instructionsAsync(company_id, company_key, order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is per operation, so this callback only ever raises the instructions
        ''' Completed event, never another operation's.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_started_orders_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_assembly_started_orders_instructionsOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_started_orders_instructionsOperationCompleted = AddressOf Me.Onfensavo_get_assembly_started_orders_instructionsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_assembly_started_orders_instructions", New Object() {company_id, company_key, order_no}, Me.fensavo_get_assembly_started_orders_instructionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_assembly_started_orders_instructionsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed call leaves no trace, because the exception is
            ' carried in the event args and never thrown.
            If (Not (Me.fensavo_get_assembly_started_orders_instructionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_assembly_started_orders_instructionsCompleted(Me, New fensavo_get_assembly_started_orders_instructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, every parameter here is typed Object, so the compiler
        ''' accepts any value. At run time the serializer tags each element with a type taken from
        ''' the value's actual runtime type. A value whose type it cannot serialize makes the call
        ''' throw before anything is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_split_stop_reason", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_stop_reason(ByVal company_id As Object, ByVal company_key As Object, ByVal stop_reason1 As Object, ByVal stop_reason2 As Object, ByVal percentage As Object, ByVal stop_no As Object) As String
            ' Because types come from the runtime values, the string "50" and the integer 50 for
            ' percentage produce different XML. The server therefore sees two different requests
            ' even though the VB call looks the same.
            Dim results() As Object = Me.Invoke("fensavo_split_stop_reason", New Object() {company_id, company_key, stop_reason1, stop_reason2, percentage, stop_no})
            ' A nil reply yields Nothing rather than an empty string, so callers comparing the
            ' returned text should allow for both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps the Object-typed parameters, so the same runtime type rules apply
        ''' when the request is built.
        ''' </summary>
        Public Function Beginfensavo_split_stop_reason(ByVal company_id As Object, ByVal company_key As Object, ByVal stop_reason1 As Object, ByVal stop_reason2 As Object, ByVal percentage As Object, ByVal stop_no As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_stop_reason", New Object() {company_id, company_key, stop_reason1, stop_reason2, percentage, stop_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Serialization problems with the Object arguments can show up either from Begin or here,
        ''' depending on when the base class builds the request.
        ''' </summary>
        Public Function Endfensavo_split_stop_reason(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Seven-argument form that sets no userState, so it can be called again before the
        ''' previous call completes.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reasonAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal stop_reason1 As Object, ByVal stop_reason2 As Object, ByVal percentage As Object, ByVal stop_no As Object)
            Me.fensavo_split_stop_reasonAsync(company_id, company_key, stop_reason1, stop_reason2, percentage, stop_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the blocking form, nothing checks that stop_reason1 and stop_reason2 differ or
        ''' that percentage lies in any range. Those rules, if any, are left to the server.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reasonAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal stop_reason1 As Object, ByVal stop_reason2 As Object, ByVal percentage As Object, ByVal stop_no As Object, ByVal userState As Object)
            If (Me.fensavo_split_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_split_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_split_stop_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_split_stop_reason", New Object() {company_id, company_key, stop_reason1, stop_reason2, percentage, stop_no}, Me.fensavo_split_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the split result string through the typed event args to subscribers on the
        ''' captured context.
        ''' </summary>
        Private Sub Onfensavo_split_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_split_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_stop_reasonCompleted(Me, New fensavo_split_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds machine_id and types every argument. Under Option Strict Off a caller may still
        ''' pass a String for percentage or stop_no: "30" converts to 30, while text such as "abc"
        ''' throws InvalidCastException before the request starts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_split_stop_reason_3_0", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_stop_reason_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal percentage As Integer, ByVal stop_no As Integer) As String
            ' machine_id sits third in the array. Swapping it with stop_reason1 would still
            ' compile, since both are String, but would send each value under the wrong element
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_split_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, percentage, stop_no})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the same seven positional values; keep its array identical to the
        ''' blocking method's whenever parameters change.
        ''' </summary>
        Public Function Beginfensavo_split_stop_reason_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal percentage As Integer, ByVal stop_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, percentage, stop_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's string, or rethrows the fault or transport error from the finished
        ''' call.
        ''' </summary>
        Public Function Endfensavo_split_stop_reason_3_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' No-state overload; safe to overlap with other calls of this operation because Nothing is
        ''' never treated as a duplicate tag.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal percentage As Integer, ByVal stop_no As Integer)
            Me.fensavo_split_stop_reason_3_0Async(company_id, company_key, machine_id, stop_reason1, stop_reason2, percentage, stop_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is shared by all calls of this operation; only userState tells their
        ''' Completed events apart.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal percentage As Integer, ByVal stop_no As Integer, ByVal userState As Object)
            If (Me.fensavo_split_stop_reason_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_split_stop_reason_3_0OperationCompleted = AddressOf Me.Onfensavo_split_stop_reason_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_split_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, percentage, stop_no}, Me.fensavo_split_stop_reason_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_split_stop_reason_3_0OperationCompleted(ByVal arg As Object)
            ' Skipping the event when unsubscribed also means a fault returned by the server is
            ' never surfaced.
            If (Not (Me.fensavo_split_stop_reason_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_stop_reason_3_0Completed(Me, New fensavo_split_stop_reason_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here stop_no is a String, while the _3_0 split takes it as an Integer. The four Date
        ''' values are sent as separate elements, and the proxy does not check that any start
        ''' precedes its end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_split_stop_reason_by_dates", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_stop_reason_by_dates(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date) As String
            ' Each Date is written according to its Kind: Utc values end in Z, Local values carry
            ' the machine's offset, and Unspecified values carry none. The same wall-clock time
            ' can therefore reach the server as different instants.
            Dim results() As Object = Me.Invoke("fensavo_split_stop_reason_by_dates", New Object() {company_id, company_key, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form carrying the same nine values; the Dates are serialized when the request is
        ''' built, not when End is called.
        ''' </summary>
        Public Function Beginfensavo_split_stop_reason_by_dates(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_stop_reason_by_dates", New Object() {company_id, company_key, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in and returns its string, which is Nothing for a nil reply.
        ''' </summary>
        Public Function Endfensavo_split_stop_reason_by_dates(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for userState, so this overload gives no per-call tag to the
        ''' handler.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_by_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date)
            Me.fensavo_split_stop_reason_by_datesAsync(company_id, company_key, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in the blocking form, argument order here determines which element each Date lands
        ''' in. Mixing up the stop1 and stop2 pairs compiles cleanly.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_by_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date, ByVal userState As Object)
            If (Me.fensavo_split_stop_reason_by_datesOperationCompleted Is Nothing) Then
                Me.fensavo_split_stop_reason_by_datesOperationCompleted = AddressOf Me.Onfensavo_split_stop_reason_by_datesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_split_stop_reason_by_dates", New Object() {company_id, company_key, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, Me.fensavo_split_stop_reason_by_datesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for the date-based split; Cancelled is true only if CancelAsync was
        ''' called with this call's userState.
        ''' </summary>
        Private Sub Onfensavo_split_stop_reason_by_datesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_split_stop_reason_by_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_stop_reason_by_datesCompleted(Me, New fensavo_split_stop_reason_by_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same date-based request with machine_id inserted third. Every later value shifts one
        ''' position, which the array below mirrors.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_split_stop_reason_by_dates_3_0", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_stop_reason_by_dates_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date) As String
            ' Ten values in the parameter order of the method above; adding or removing a
            ' parameter means editing this array, the Begin array and the Async array together.
            Dim results() As Object = Me.Invoke("fensavo_split_stop_reason_by_dates_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the same ten positional values.
        ''' </summary>
        Public Function Beginfensavo_split_stop_reason_by_dates_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_stop_reason_by_dates_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows the stored failure if the call did not succeed, otherwise returns the first
        ''' result as a String.
        ''' </summary>
        Public Function Endfensavo_split_stop_reason_by_dates_3_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' No-state overload; overlapping calls are allowed but indistinguishable in the handler.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_by_dates_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date)
            Me.fensavo_split_stop_reason_by_dates_3_0Async(company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate creation matches the other Async methods; the field keeps one callback for
        ''' the lifetime of the proxy instance.
        ''' </summary>
        Public Overloads Sub fensavo_split_stop_reason_by_dates_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_reason1 As String, ByVal stop_reason2 As String, ByVal stop_no As String, ByVal dtStart_stop1 As Date, ByVal dtEnd_stop1 As Date, ByVal dtStart_stop2 As Date, ByVal dtEnd_stop2 As Date, ByVal userState As Object)
            If (Me.fensavo_split_stop_reason_by_dates_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_split_stop_reason_by_dates_3_0OperationCompleted = AddressOf Me.Onfensavo_split_stop_reason_by_dates_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_split_stop_reason_by_dates_3_0", New Object() {company_id, company_key, machine_id, stop_reason1, stop_reason2, stop_no, dtStart_stop1, dtEnd_stop1, dtStart_stop2, dtEnd_stop2}, Me.fensavo_split_stop_reason_by_dates_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_split_stop_reason_by_dates_3_0OperationCompleted(ByVal arg As Object)
            ' The typed event args are built only when at least one handler is attached.
            If (Not (Me.fensavo_split_stop_reason_by_dates_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_stop_reason_by_dates_3_0Completed(Me, New fensavo_split_stop_reason_by_dates_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the two company values. The returned DataSet holds whatever tables the server
        ''' chooses, and nothing here inspects or validates them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_eTouch_search_stop_reason_group", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_search_stop_reason_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Wrapped literal style means the request body holds just the two credential elements
            ' inside the operation element.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_search_stop_reason_group", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; asyncState is for the caller's own use and is not sent to the server.
        ''' </summary>
        Public Function Beginfensavo_eTouch_search_stop_reason_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_eTouch_search_stop_reason_group", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing when the server replies with a nil DataSet, so callers should check
        ''' before binding it to controls.
        ''' </summary>
        Public Function Endfensavo_eTouch_search_stop_reason_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_search_stop_reason_groupAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_eTouch_search_stop_reason_groupAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same caching of the completion delegate as the other operations; a single field serves
        ''' every call of this operation.
        ''' </summary>
        Public Overloads Sub fensavo_eTouch_search_stop_reason_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_eTouch_search_stop_reason_groupOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_search_stop_reason_groupOperationCompleted = AddressOf Me.Onfensavo_eTouch_search_stop_reason_groupOperationCompleted
            End If
            Me.InvokeAsync("fensavo_eTouch_search_stop_reason_group", New Object() {company_id, company_key}, Me.fensavo_eTouch_search_stop_reason_groupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays results to the search-group Completed event on the caller's captured context.
        ''' </summary>
        Private Sub Onfensavo_eTouch_search_stop_reason_groupOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_eTouch_search_stop_reason_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_search_stop_reason_groupCompleted(Me, New fensavo_eTouch_search_stop_reason_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strSearch_criteria is sent as one text element. The serializer escapes XML characters,
        ''' but the proxy neither parses nor validates its content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_search_card", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_card(ByVal company_id As String, ByVal company_key As String, ByVal strSearch_criteria As String) As System.Data.DataSet
            ' An empty string and Nothing serialize differently: the first as an empty element,
            ' the second as an omitted element. The server may treat them differently.
            Dim results() As Object = Me.Invoke("fensavo_search_card", New Object() {company_id, company_key, strSearch_criteria})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for the card search with the same three positional values.
        ''' </summary>
        Public Function Beginfensavo_search_card(ByVal company_id As String, ByVal company_key As String, ByVal strSearch_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_card", New Object() {company_id, company_key, strSearch_criteria}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet from the finished search, or throws the error it ended with.
        ''' </summary>
        Public Function Endfensavo_search_card(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_search_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSearch_criteria As String)
            Me.fensavo_search_cardAsync(company_id, company_key, strSearch_criteria, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-null userState must not be reused while an earlier search with it is still
        ''' running.
        ''' </summary>
        Public Overloads Sub fensavo_search_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSearch_criteria As String, ByVal userState As Object)
            If (Me.fensavo_search_cardOperationCompleted Is Nothing) Then
                Me.fensavo_search_cardOperationCompleted = AddressOf Me.Onfensavo_search_cardOperationCompleted
            End If
            Me.InvokeAsync("fensavo_search_card", New Object() {company_id, company_key, strSearch_criteria}, Me.fensavo_search_cardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the search reply in its typed event args for subscribers.
        ''' </summary>
        Private Sub Onfensavo_search_cardOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_cardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_cardCompleted(Me, New fensavo_search_cardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' machine_id, dtDate and dtEnd_time are sent as separate elements. Both dates go out as
        ''' full date-times, so any time-of-day part of dtDate is sent as well, not only the
        ''' calendar day.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_statistics_by_date", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_statistics_by_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date) As System.Data.DataSet
            ' Five values in parameter order; dtDate precedes dtEnd_time, and swapping them
            ' compiles but reverses the meaning the server receives.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_statistics_by_date", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; the two Date values are serialized with their Kind, as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_statistics_by_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_statistics_by_date", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the statistics DataSet, or Nothing for a nil reply, or throws the stored
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_get_scrap_statistics_by_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No-state overload of the statistics request.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_statistics_by_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date)
            Me.fensavo_get_scrap_statistics_by_dateAsync(company_id, company_key, machine_id, dtDate, dtEnd_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is reused across all statistics calls; userState is the only per-call
        ''' distinction.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_statistics_by_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal userState As Object)
            If (Me.fensavo_get_scrap_statistics_by_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_statistics_by_dateOperationCompleted = AddressOf Me.Onfensavo_get_scrap_statistics_by_dateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_statistics_by_date", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time}, Me.fensavo_get_scrap_statistics_by_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion relay. Like the others, it raises the event only when at least one
        ''' handler is attached, and otherwise discards the reply and any error.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_statistics_by_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_statistics_by_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_statistics_by_dateCompleted(Me, New fensavo_get_scrap_statistics_by_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
