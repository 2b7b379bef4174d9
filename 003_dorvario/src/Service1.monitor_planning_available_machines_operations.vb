' Calls remote SOAP operations that return finished orders, planned orders, version information
' and available machines, and that save planning changes, by passing company_id, company_key and
' the operation's own arguments as a positional object array to the SoapHttpClientProtocol base
' class. Most operations come in three calling styles that share one wire format: a blocking call
' through Invoke, a Begin/End pair built on IAsyncResult, and an event-based Async method. In the
' Async style, completion goes through a private On...OperationCompleted handler, which raises a
' public Completed event. Every style reads the first element of the returned object array and
' casts it to the declared result type, either a DataSet or a String. The event-based style keeps
' one cached SendOrPostCallback per operation on the instance and creates it on first use.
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
    
    '''<remarks/>
    Public Function Endfensavo_get_finished_orders_machine_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the call started by a matching Begin method of this client has
        ' finished, then returns the deserialized response values. A server fault or transport
        ' failure from that call is rethrown here rather than in the Begin method, so error
        ' handling for the Begin/End style belongs around this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) is the operation's return value. CType from Object to DataSet is a reference
        ' conversion, so an empty response gives Nothing and a value of any other type raises
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer)
        ' The short overload forwards with userState set to Nothing, so the Completed event
        ' arguments report Nothing as UserState. Use the longer overload when several calls of
        ' this operation may be in flight and the handler must tell them apart.
        Me.fensavo_get_finished_orders_machine_3_0_AAsync(company_id, company_key, machine_id, choice, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first Async call of this operation on this
        ' instance and then reused. Every later call, whatever its userState, shares the same
        ' callback.
        If (Me.fensavo_get_finished_orders_machine_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_finished_orders_machine_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_finished_orders_machine_3_0_AOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class posts the callback through the
        ' SynchronizationContext captured when the call started, so in a UI application the
        ' Completed handler runs on the calling UI thread. The array {company_id, company_key,
        ' machine_id, choice} must keep this order because elements are matched to the method's
        ' parameters by position.
        Me.InvokeAsync("fensavo_get_finished_orders_machine_3_0_A", New Object() {company_id, company_key, machine_id, choice}, Me.fensavo_get_finished_orders_machine_3_0_AOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The argument arrives typed as Object because SendOrPostCallback takes a single Object; the
    ''' base class supplies an InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub Onfensavo_get_finished_orders_machine_3_0_AOperationCompleted(ByVal arg As Object)
        ' For an event, Visual Basic keeps a hidden field named after it with an Event suffix;
        ' that field is Nothing while no handler is attached. In that case the result, including
        ' any Error, is dropped and nothing is raised.
        If (Not (Me.fensavo_get_finished_orders_machine_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments. When Error is set or Cancelled is true, Results carries no usable value,
            ' so a handler should check those two first.
            RaiseEvent fensavo_get_finished_orders_machine_3_0_ACompleted(Me, New fensavo_get_finished_orders_machine_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_orders_machine_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_finished_orders_machine_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer) As System.Data.DataSet
        ' Invoke uses this string to find the method's SoapDocumentMethodAttribute by reflection,
        ' so it must match the method's name exactly. The SOAPAction, the request and response
        ' namespaces and the wrapped literal layout all come from that attribute. The call blocks
        ' until the response arrives: a server fault surfaces as SoapException and a transport
        ' failure as WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_finished_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, choice})
        ' Only the first element is read, because the operation has no ByRef parameters and the
        ' response array holds just the return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_finished_orders_machine_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns immediately. Unlike the Async method, the callback is not posted to
        ' the caller's synchronization context, so code in it that touches UI must marshal itself.
        ' asyncState can be read back from the IAsyncResult's AsyncState property.
        Return Me.BeginInvoke("fensavo_get_finished_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, choice}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_finished_orders_machine_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If this runs before the request has completed, the calling thread waits here. Each
        ' IAsyncResult should be ended exactly once, by the End method that belongs to the same
        ' operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer)
        ' Forwards with Nothing as userState, the same as every other short Async overload in this
        ' class.
        Me.fensavo_get_finished_orders_machine_3_0_BAsync(company_id, company_key, machine_id, choice, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal userState As Object)
        ' This field is checked on every call but assigned only once, so concurrent calls of this
        ' operation share one delegate and differ only by the userState passed to InvokeAsync.
        If (Me.fensavo_get_finished_orders_machine_3_0_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_finished_orders_machine_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_finished_orders_machine_3_0_BOperationCompleted
        End If
        ' The operation name string and the argument order here must stay identical to those used
        ' by fensavo_get_finished_orders_machine_3_0_B and its Begin method, because all three
        ' styles send the same request.
        Me.InvokeAsync("fensavo_get_finished_orders_machine_3_0_B", New Object() {company_id, company_key, machine_id, choice}, Me.fensavo_get_finished_orders_machine_3_0_BOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_finished_orders_machine_3_0_BOperationCompleted(ByVal arg As Object)
        ' A handler added after the request has completed but before this check runs still
        ' receives the event, because the field is read only at completion time.
        If (Not (Me.fensavo_get_finished_orders_machine_3_0_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_finished_orders_machine_3_0_BCompleted(Me, New fensavo_get_finished_orders_machine_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_finished_orders_machine_24_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_finished_orders_machine_24_1_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer) As System.Data.DataSet
        ' The array for this operation has four elements. For example, machine_id "M1" with choice
        ' 2 sends {company_id, company_key, "M1", 2}, and the Integer is serialized as the
        ' operation's integer parameter.
        Dim results() As Object = Me.Invoke("fensavo_get_finished_orders_machine_24_1_0", New Object() {company_id, company_key, machine_id, choice})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_finished_orders_machine_24_1_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback may be Nothing. The caller must then keep the returned IAsyncResult and pass it
        ' to Endfensavo_get_finished_orders_machine_24_1_0 to obtain the DataSet or the exception.
        Return Me.BeginInvoke("fensavo_get_finished_orders_machine_24_1_0", New Object() {company_id, company_key, machine_id, choice}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_finished_orders_machine_24_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any SoapException from the server appears here, not in the Begin call that sent the
        ' request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_24_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer)
        Me.fensavo_get_finished_orders_machine_24_1_0Async(company_id, company_key, machine_id, choice, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_finished_orders_machine_24_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal userState As Object)
        ' The delegate is cached per operation rather than per call, so the shared
        ' On...OperationCompleted handler serves every outstanding request of this operation.
        If (Me.fensavo_get_finished_orders_machine_24_1_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_finished_orders_machine_24_1_0OperationCompleted = AddressOf Me.Onfensavo_get_finished_orders_machine_24_1_0OperationCompleted
        End If
        ' userState is handed back unchanged in the Completed event, which is the only way the
        ' event style links a result to the request that produced it.
        Me.InvokeAsync("fensavo_get_finished_orders_machine_24_1_0", New Object() {company_id, company_key, machine_id, choice}, Me.fensavo_get_finished_orders_machine_24_1_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_finished_orders_machine_24_1_0OperationCompleted(ByVal arg As Object)
        ' No handler means the DataSet and any error from this call are silently discarded.
        If (Not (Me.fensavo_get_finished_orders_machine_24_1_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives this client as sender, so one handler attached to several
            ' clients can tell which client the result belongs to.
            RaiseEvent fensavo_get_finished_orders_machine_24_1_0Completed(Me, New fensavo_get_finished_orders_machine_24_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_version_information", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_version_information(ByVal company_id As String, ByVal company_key As String, ByVal app As String) As System.Data.DataSet
        ' The third argument here is app rather than a machine, so the array is {company_id,
        ' company_key, app}, with three elements instead of the four used by the finished-orders
        ' operations.
        Dim results() As Object = Me.Invoke("fensavo_get_version_information", New Object() {company_id, company_key, app})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_version_information(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same three-element array as the blocking form; only the way the
        ' result is collected differs.
        Return Me.BeginInvoke("fensavo_get_version_information", New Object() {company_id, company_key, app}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_version_information(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The DataSet returned here is the same object the blocking
        ' fensavo_get_version_information would have returned for the same request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_version_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String)
        Me.fensavo_get_version_informationAsync(company_id, company_key, app, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_version_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal userState As Object)
        If (Me.fensavo_get_version_informationOperationCompleted Is Nothing) Then
            Me.fensavo_get_version_informationOperationCompleted = AddressOf Me.Onfensavo_get_version_informationOperationCompleted
        End If
        ' As with every Async method here, nothing is returned to the caller; the result is
        ' delivered only through the fensavo_get_version_informationCompleted event.
        Me.InvokeAsync("fensavo_get_version_information", New Object() {company_id, company_key, app}, Me.fensavo_get_version_informationOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_version_informationOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_version_informationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_version_informationCompleted(Me, New fensavo_get_version_informationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_version_information_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_version_information_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal app As String) As System.Data.DataSet
        ' Separate operation from fensavo_get_version_information, though it has the same three
        ' arguments. app is sent as given.
        Dim results() As Object = Me.Invoke("fensavo_get_version_information_3_0_B", New Object() {company_id, company_key, app})
        ' The cast is the same as in the other DataSet operations: an empty response gives
        ' Nothing, and any other type raises InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_version_information_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form uses the operation name fensavo_get_version_information_3_0_B, so its End
        ' method must be Endfensavo_get_version_information_3_0_B, not the one without the suffix.
        Return Me.BeginInvoke("fensavo_get_version_information_3_0_B", New Object() {company_id, company_key, app}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_version_information_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_version_information_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String)
        Me.fensavo_get_version_information_3_0_BAsync(company_id, company_key, app, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_version_information_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal userState As Object)
        If (Me.fensavo_get_version_information_3_0_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_version_information_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_version_information_3_0_BOperationCompleted
        End If
        ' The operation name in this string decides which server operation runs, so copying this
        ' line for a new operation without changing the name would silently call this one.
        Me.InvokeAsync("fensavo_get_version_information_3_0_B", New Object() {company_id, company_key, app}, Me.fensavo_get_version_information_3_0_BOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_version_information_3_0_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_version_information_3_0_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_version_information_3_0_BCompleted(Me, New fensavo_get_version_information_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' This operation returns a String rather than a DataSet. With Option Strict Off, CType
        ' from Object to String uses the Visual Basic conversion rules: Nothing stays Nothing, and
        ' a primitive value would be converted to text rather than raising an error.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_planned_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three-element array {company_id, company_key, machine_id} matches the blocking form;
        ' the same machine_id sent through either style produces the same request.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_planned_orders_machine(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The String cast here follows the same conversion rules as the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_planned_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_planned_orders_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_planned_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_planned_orders_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machineOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machineOperationCompleted
        End If
        ' The result of this operation reaches handlers as text through the typed event arguments.
        ' A caller that needs tabular data uses the _ds operation below instead.
        Me.InvokeAsync("fensavo_get_planned_orders_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_planned_orders_machineOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_planned_orders_machineOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_planned_orders_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machineCompleted(Me, New fensavo_get_planned_orders_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Takes the same three arguments as fensavo_get_planned_orders_machine but returns a
        ' DataSet, so a caller chooses between the two by the result type it needs, not by
        ' different inputs.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_ds", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_planned_orders_machine_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_ds", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_planned_orders_machine_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' An empty response gives Nothing here rather than an empty DataSet, so callers should
        ' check for Nothing before reading tables.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_planned_orders_machine_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_planned_orders_machine_dsAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_planned_orders_machine_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_planned_orders_machine_dsOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_dsOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_dsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_planned_orders_machine_ds", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_planned_orders_machine_dsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_planned_orders_machine_dsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_planned_orders_machine_dsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machine_dsCompleted(Me, New fensavo_get_planned_orders_machine_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_available_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_machines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the credentials are sent, so the array has two elements, and the result depends on
        ' nothing but company_id and company_key.
        Dim results() As Object = Me.Invoke("fensavo_get_available_machines", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_available_machines", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machinesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_available_machinesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_available_machinesOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machinesOperationCompleted = AddressOf Me.Onfensavo_get_available_machinesOperationCompleted
        End If
        ' As with the other two-argument operations, the array must stay {company_id,
        ' company_key}. An extra element would not match the method's parameter list, which the
        ' base class reads from the method named in this string.
        Me.InvokeAsync("fensavo_get_available_machines", New Object() {company_id, company_key}, Me.fensavo_get_available_machinesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_available_machinesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_machinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before using the DataSet, because a failed request still
            ' raises this event when a handler is attached.
            RaiseEvent fensavo_get_available_machinesCompleted(Me, New fensavo_get_available_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_available_machines_15_2_18", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_machines_15_2_18(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Same two arguments as fensavo_get_available_machines, but a separate server operation,
        ' so results from the two should not be assumed interchangeable.
        Dim results() As Object = Me.Invoke("fensavo_get_available_machines_15_2_18", New Object() {company_id, company_key})
        ' An empty response gives Nothing and any other type raises InvalidCastException, as with
        ' the other DataSet operations.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_machines_15_2_18(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_available_machines_15_2_18", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_machines_15_2_18(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machines_15_2_18Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_available_machines_15_2_18Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machines_15_2_18Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_available_machines_15_2_18OperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machines_15_2_18OperationCompleted = AddressOf Me.Onfensavo_get_available_machines_15_2_18OperationCompleted
        End If
        ' The completion callback for this call is the one cached for
        ' fensavo_get_available_machines_15_2_18 only. It is never shared with
        ' fensavo_get_available_machines, even though both send identical arguments.
        Me.InvokeAsync("fensavo_get_available_machines_15_2_18", New Object() {company_id, company_key}, Me.fensavo_get_available_machines_15_2_18OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_available_machines_15_2_18OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_machines_15_2_18CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_available_machines_15_2_18Completed(Me, New fensavo_get_available_machines_15_2_18CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_available_Machines_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_Machines_Monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A third two-argument query for available machines. Its server operation is distinct from
        ' fensavo_get_available_machines and fensavo_get_available_machines_15_2_18, and it is
        ' selected by this name string alone.
        Dim results() As Object = Me.Invoke("fensavo_get_available_Machines_Monitor", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_Machines_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_available_Machines_Monitor", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_Machines_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_Machines_MonitorAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_available_Machines_MonitorAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_Machines_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_available_Machines_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_Machines_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_available_Machines_MonitorOperationCompleted
        End If
        ' The request is queued and the method returns immediately; results arrive only through
        ' fensavo_get_available_Machines_MonitorCompleted.
        Me.InvokeAsync("fensavo_get_available_Machines_Monitor", New Object() {company_id, company_key}, Me.fensavo_get_available_Machines_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_available_Machines_MonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_Machines_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_available_Machines_MonitorCompleted(Me, New fensavo_get_available_Machines_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_Save_Planning_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Save_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date) As String
        ' This is a write operation. The array {company_id, company_key, strCardNo, strMachineId,
        ' dtNewStartDate} must keep that order, and the XmlSerializer writes dtNewStartDate as an
        ' xsd:dateTime. Date is a value type and can never be Nothing, so a start date is always
        ' sent. The String reply is returned as received.
        Dim results() As Object = Me.Invoke("fensavo_Save_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_Save_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same five-element array, so the save runs on the server even if
        ' Endfensavo_Save_Planning_Monitor is never called. In that case the reply and any error
        ' are simply never seen.
        Return Me.BeginInvoke("fensavo_Save_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_Save_Planning_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A failure of the save surfaces here as an exception. The String result is returned only
        ' when the server replied without a fault.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_Save_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date)
        Me.fensavo_Save_Planning_MonitorAsync(company_id, company_key, strCardNo, strMachineId, dtNewStartDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_Save_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal userState As Object)
        If (Me.fensavo_Save_Planning_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_Save_Planning_MonitorOperationCompleted = AddressOf Me.Onfensavo_Save_Planning_MonitorOperationCompleted
        End If
        ' Repeated Async calls with the same arguments send separate requests and each is
        ' processed. The Completed event fires once per call, with that call's userState.
        Me.InvokeAsync("fensavo_Save_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, Me.fensavo_Save_Planning_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_Save_Planning_MonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_Save_Planning_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For this save operation, handlers should check Error and Cancelled before reading
            ' the reply text.
            RaiseEvent fensavo_Save_Planning_MonitorCompleted(Me, New fensavo_Save_Planning_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_Save_Planning_by_Priority_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Save_Planning_by_Priority_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal priority As Integer) As String
        ' Same as fensavo_Save_Planning_Monitor, with priority appended as the sixth element,
        ' giving {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, priority}. The
        ' order must match the parameter list, because the base class pairs array elements with
        ' parameters by position.
        Dim results() As Object = Me.Invoke("fensavo_Save_Planning_by_Priority_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, priority})
        ' The reply is converted with the Visual Basic String rules under Option Strict Off;
        ' Nothing stays Nothing.
        Return CType(results(0),String)
    End Function
    
End Class
