' Extends the SOAP client proxy with planning operations: saving a planned start with or without a
' priority and an end date, deleting a plan, checking the connection, and reading order lists for
' a machine or resource. The operations share one pattern. An attributed synchronous method calls
' Invoke, Begin and End pairs call BeginInvoke and EndInvoke, and an Async pair calls InvokeAsync
' and reports back through a Completed event. Every call passes the operation name as a string and
' the arguments as an object array in parameter order; the base class uses that name to find the
' attributed method and build the wrapped literal message. The first element of the returned array
' is cast to String or DataSet, and each callback delegate field is filled on its first Async call
' and then reused by this instance.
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
    ''' Starts the priority save without blocking the caller. The request goes out on a background
    ''' thread, and callback runs when the reply arrives or the call fails. The name string must
    ''' match a method of this class that carries SoapDocumentMethodAttribute, because BeginInvoke
    ''' reads the action and namespaces from that attribute. asyncState is returned on the
    ''' IAsyncResult for the callback to use.
    ''' </summary>
    Public Function Beginfensavo_Save_Planning_by_Priority_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal priority As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The six values are serialized by position against the parameter list of the attributed
        ' method. Index 4 must be the Date and index 5 the Integer priority; swapping them would
        ' pair each value with the wrong element type.
        Return Me.BeginInvoke("fensavo_Save_Planning_by_Priority_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, priority}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a call started by Beginfensavo_Save_Planning_by_Priority_Monitor. It waits if the
    ''' reply has not arrived yet. A SOAP fault or transport error from that call is thrown here,
    ''' not in the Begin method.
    ''' </summary>
    Public Function Endfensavo_Save_Planning_by_Priority_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke puts the return value at index 0, followed by any out parameters. This
        ' operation has none, so the array has one element. If the service returns no value, the
        ' cast yields Nothing instead of failing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Shorter overload that passes Nothing as userState, so handlers of the Completed event see
    ''' Nothing in UserState for calls started here.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_by_Priority_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal priority As Integer)
        Me.fensavo_Save_Planning_by_Priority_MonitorAsync(company_id, company_key, strCardNo, strMachineId, dtNewStartDate, priority, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the priority save. The reply is raised through
    ''' fensavo_Save_Planning_by_Priority_MonitorCompleted on the synchronization context that was
    ''' current when this method ran, such as a form's UI thread. The base class keys outstanding
    ''' calls by userState, so overlapping calls should each get their own non-Nothing state object.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_by_Priority_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal priority As Integer, ByVal userState As Object)
        ' The delegate is created on the first async call and stored. Later calls on this instance
        ' reuse it rather than allocating a new one each time.
        If (Me.fensavo_Save_Planning_by_Priority_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_Save_Planning_by_Priority_MonitorOperationCompleted = AddressOf Me.Onfensavo_Save_Planning_by_Priority_MonitorOperationCompleted
        End If
        ' InvokeAsync returns at once. The stored delegate is called later with an
        ' InvokeCompletedEventArgs describing the reply, the error or the cancellation.
        Me.InvokeAsync("fensavo_Save_Planning_by_Priority_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, priority}, Me.fensavo_Save_Planning_by_Priority_MonitorOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the base class's completion callback to the public event. arg is the
    ''' InvokeCompletedEventArgs the base class built for this operation, which is why it can be
    ''' cast directly.
    ''' </summary>
    Private Sub Onfensavo_Save_Planning_by_Priority_MonitorOperationCompleted(ByVal arg As Object)
        ' The field ending in CompletedEvent is the hidden backing field VB generates for the
        ' event, and it is Nothing while no handler is attached. In that case the outcome,
        ' including any error, is dropped without notice.
        If (Not (Me.fensavo_Save_Planning_by_Priority_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers should
            ' check Error and Cancelled before reading a result, because a failed or cancelled
            ' call has no reply to read.
            RaiseEvent fensavo_Save_Planning_by_Priority_MonitorCompleted(Me, New fensavo_Save_Planning_by_Priority_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The second save variant has its own SOAP action, ending in _2. Wrapped literal style puts
    ''' all seven arguments inside one request element and uses each parameter name as a child
    ''' element name. Renaming a parameter here therefore changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_Save_Planning_by_Priority_Monitor_2", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Save_Planning_by_Priority_Monitor_2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal dtNewEndDate As Date, ByVal priority As Integer) As String
        ' dtNewEndDate sits at index 5, between dtNewStartDate at 4 and priority at 6, giving
        ' seven values at positions 0 to 6. Invoke blocks the calling thread until the reply or an
        ' exception arrives.
        Dim results() As Object = Me.Invoke("fensavo_Save_Planning_by_Priority_Monitor_2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, dtNewEndDate, priority})
        ' The reply has one return value and no out parameters, so the string is at index 0.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Non-blocking form of the save with start and end dates. The IAsyncResult handed to callback
    ''' must then be passed to Endfensavo_Save_Planning_by_Priority_Monitor_2 to get the string
    ''' reply.
    ''' </summary>
    Public Function Beginfensavo_Save_Planning_by_Priority_Monitor_2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal dtNewEndDate As Date, ByVal priority As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must list the values in the same seven-value order as the synchronous
        ' method, because both send to the same operation.
        Return Me.BeginInvoke("fensavo_Save_Planning_by_Priority_Monitor_2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, dtNewEndDate, priority}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the matching Begin call completes, and rethrows any failure from it.
    ''' </summary>
    Public Function Endfensavo_Save_Planning_by_Priority_Monitor_2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so UserState in the event args for this call is Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_by_Priority_Monitor_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal dtNewEndDate As Date, ByVal priority As Integer)
        Me.fensavo_Save_Planning_by_Priority_Monitor_2Async(company_id, company_key, strCardNo, strMachineId, dtNewStartDate, dtNewEndDate, priority, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of the _2 save. The outcome arrives through
    ''' fensavo_Save_Planning_by_Priority_Monitor_2Completed, not through a return value.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_by_Priority_Monitor_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal dtNewEndDate As Date, ByVal priority As Integer, ByVal userState As Object)
        ' The completion delegate is created only once per instance. This keeps a single handler
        ' method bound for all _2 async calls.
        If (Me.fensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted Is Nothing) Then
            Me.fensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted = AddressOf Me.Onfensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted
        End If
        ' The argument order matches the synchronous _2 method: dates at positions 4 and 5, then
        ' priority at 6.
        Me.InvokeAsync("fensavo_Save_Planning_by_Priority_Monitor_2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate, dtNewEndDate, priority}, Me.fensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the base class result into the event args type for the _2 save before raising the
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the reply or error of this call is not reported anywhere.
        If (Not (Me.fensavo_Save_Planning_by_Priority_Monitor_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw Results array. Its first element is the string reply
            ' when the call succeeded.
            RaiseEvent fensavo_Save_Planning_by_Priority_Monitor_2Completed(Me, New fensavo_Save_Planning_by_Priority_Monitor_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The save variant without priority or end date sends five values to its own action. It
    ''' returns the service's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_Save_Planning_Monitor2", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Save_Planning_Monitor2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date) As String
        ' Five values in parameter order, with the Date at index 4. Invoke blocks until the
        ' service answers or throws.
        Dim results() As Object = Me.Invoke("fensavo_Save_Planning_Monitor2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the five-argument save without blocking. Pass the IAsyncResult to
    ''' Endfensavo_Save_Planning_Monitor2 to get the reply.
    ''' </summary>
    Public Function Beginfensavo_Save_Planning_Monitor2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_Save_Planning_Monitor2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the started save if needed and returns its string reply. A failed call throws
    ''' here.
    ''' </summary>
    Public Function Endfensavo_Save_Planning_Monitor2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState for callers that do not need to tell calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_Monitor2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date)
        Me.fensavo_Save_Planning_Monitor2Async(company_id, company_key, strCardNo, strMachineId, dtNewStartDate, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based five-argument save. The result is raised through
    ''' fensavo_Save_Planning_Monitor2Completed on the captured synchronization context.
    ''' </summary>
    Public Overloads Sub fensavo_Save_Planning_Monitor2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal userState As Object)
        ' The delegate is assigned once and reused by later calls on this instance.
        If (Me.fensavo_Save_Planning_Monitor2OperationCompleted Is Nothing) Then
            Me.fensavo_Save_Planning_Monitor2OperationCompleted = AddressOf Me.Onfensavo_Save_Planning_Monitor2OperationCompleted
        End If
        ' Same five values and order as the synchronous method. The call returns before the
        ' service replies.
        Me.InvokeAsync("fensavo_Save_Planning_Monitor2", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, Me.fensavo_Save_Planning_Monitor2OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the base class result in the Monitor2 save event args and raises the event.
    ''' </summary>
    Private Sub Onfensavo_Save_Planning_Monitor2OperationCompleted(ByVal arg As Object)
        ' No handler means no notification, even for a failed call.
        If (Not (Me.fensavo_Save_Planning_Monitor2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_Save_Planning_Monitor2Completed(Me, New fensavo_Save_Planning_Monitor2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The delete operation sends only the two credentials and strCardNo as three wrapped elements.
    ''' It returns the service's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_Delete_Planning_Monitor2", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Delete_Planning_Monitor2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String) As String
        ' Three values at positions 0 to 2, matching the parameter list. Invoke blocks until the
        ' delete reply or an exception arrives.
        Dim results() As Object = Me.Invoke("fensavo_Delete_Planning_Monitor2", New Object() {company_id, company_key, strCardNo})
        ' The delete reply is a single string at index 0. Nothing is returned if the service sends
        ' none.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Non-blocking delete. The IAsyncResult must later go to Endfensavo_Delete_Planning_Monitor2.
    ''' </summary>
    Public Function Beginfensavo_Delete_Planning_Monitor2(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_Delete_Planning_Monitor2", New Object() {company_id, company_key, strCardNo}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the delete reply, or throws the error the call ended with.
    ''' </summary>
    Public Function Endfensavo_Delete_Planning_Monitor2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_Delete_Planning_Monitor2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String)
        Me.fensavo_Delete_Planning_Monitor2Async(company_id, company_key, strCardNo, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based delete. The reply is raised through fensavo_Delete_Planning_Monitor2Completed.
    ''' </summary>
    Public Overloads Sub fensavo_Delete_Planning_Monitor2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal userState As Object)
        ' The completion delegate for delete is created on its first use and kept for later calls.
        If (Me.fensavo_Delete_Planning_Monitor2OperationCompleted Is Nothing) Then
            Me.fensavo_Delete_Planning_Monitor2OperationCompleted = AddressOf Me.Onfensavo_Delete_Planning_Monitor2OperationCompleted
        End If
        ' Sends the same three values as the synchronous delete and returns immediately.
        Me.InvokeAsync("fensavo_Delete_Planning_Monitor2", New Object() {company_id, company_key, strCardNo}, Me.fensavo_Delete_Planning_Monitor2OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the delete event with the base class's results, error, cancellation flag and state.
    ''' </summary>
    Private Sub Onfensavo_Delete_Planning_Monitor2OperationCompleted(ByVal arg As Object)
        ' Skips everything when nothing is subscribed to the delete event.
        If (Not (Me.fensavo_Delete_Planning_Monitor2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_Delete_Planning_Monitor2Completed(Me, New fensavo_Delete_Planning_Monitor2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The only operation here that sends nothing but company_id and company_key. Its reply is
    ''' deserialized into a DataSet rather than a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/MonitorConnectionAuthenticated", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MonitorConnectionAuthenticated(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two values, at index 0 and 1. The call blocks until the DataSet reply is read.
        Dim results() As Object = Me.Invoke("MonitorConnectionAuthenticated", New Object() {company_id, company_key})
        ' The cast works because the XML serializer has already built a DataSet from the schema
        ' and data in the reply. It gives Nothing if the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the credential check. Pass the result to
    ''' EndMonitorConnectionAuthenticated.
    ''' </summary>
    Public Function BeginMonitorConnectionAuthenticated(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("MonitorConnectionAuthenticated", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet from the finished check, or throws the call's error.
    ''' </summary>
    Public Function EndMonitorConnectionAuthenticated(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub MonitorConnectionAuthenticatedAsync(ByVal company_id As String, ByVal company_key As String)
        Me.MonitorConnectionAuthenticatedAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based credential check, reported through MonitorConnectionAuthenticatedCompleted.
    ''' </summary>
    Public Overloads Sub MonitorConnectionAuthenticatedAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created once and reused by later calls on this instance.
        If (Me.MonitorConnectionAuthenticatedOperationCompleted Is Nothing) Then
            Me.MonitorConnectionAuthenticatedOperationCompleted = AddressOf Me.OnMonitorConnectionAuthenticatedOperationCompleted
        End If
        ' Sends the two credentials and returns immediately.
        Me.InvokeAsync("MonitorConnectionAuthenticated", New Object() {company_id, company_key}, Me.MonitorConnectionAuthenticatedOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the outcome of the credential check to its event.
    ''' </summary>
    Private Sub OnMonitorConnectionAuthenticatedOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the DataSet or error from the check is discarded.
        If (Not (Me.MonitorConnectionAuthenticatedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MonitorConnectionAuthenticatedCompleted(Me, New MonitorConnectionAuthenticatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This order query is keyed by strErp_Resource instead of machine_id. Under wrapped literal
    ''' style, the value is sent in an element named strErp_Resource.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_get_orders_at_Machine_Monitor", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_orders_at_Machine_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strErp_Resource As String) As System.Data.DataSet
        ' Three values in parameter order. The DataSet reply is at index 0.
        Dim results() As Object = Me.Invoke("fensavo_get_orders_at_Machine_Monitor", New Object() {company_id, company_key, strErp_Resource})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the resource order query. Pass the result to
    ''' Endfensavo_get_orders_at_Machine_Monitor.
    ''' </summary>
    Public Function Beginfensavo_get_orders_at_Machine_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strErp_Resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_orders_at_Machine_Monitor", New Object() {company_id, company_key, strErp_Resource}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet from the finished query, or throws its error.
    ''' </summary>
    Public Function Endfensavo_get_orders_at_Machine_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_orders_at_Machine_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strErp_Resource As String)
        Me.fensavo_get_orders_at_Machine_MonitorAsync(company_id, company_key, strErp_Resource, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based resource order query, reported through
    ''' fensavo_get_orders_at_Machine_MonitorCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_orders_at_Machine_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strErp_Resource As String, ByVal userState As Object)
        ' The delegate is created on first use and reused afterwards.
        If (Me.fensavo_get_orders_at_Machine_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_orders_at_Machine_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_orders_at_Machine_MonitorOperationCompleted
        End If
        ' Sends the same three values as the synchronous query, without waiting.
        Me.InvokeAsync("fensavo_get_orders_at_Machine_Monitor", New Object() {company_id, company_key, strErp_Resource}, Me.fensavo_get_orders_at_Machine_MonitorOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the order query event with the base class's completion data.
    ''' </summary>
    Private Sub Onfensavo_get_orders_at_Machine_MonitorOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed, the DataSet is not delivered.
        If (Not (Me.fensavo_get_orders_at_Machine_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_orders_at_Machine_MonitorCompleted(Me, New fensavo_get_orders_at_Machine_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This and fensavo_get_planned_orders_machine_2_3_C take the same arguments but are distinct
    ''' operations with their own action URIs. A wrong name string in Invoke would silently call the
    ''' other one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_get_planned_orders_machine_2_3_C_MONITOR", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_2_3_C_MONITOR(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String) As System.Data.DataSet
        ' Four values at positions 0 to 3: the two credentials, machine_id, then view. The view
        ' string is sent as given, with no checking here.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_C_MONITOR", New Object() {company_id, company_key, machine_id, view})
        ' The reply is deserialized into a DataSet and taken from index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the MONITOR machine query. The IAsyncResult belongs with
    ''' Endfensavo_get_planned_orders_machine_2_3_C_MONITOR.
    ''' </summary>
    Public Function Beginfensavo_get_planned_orders_machine_2_3_C_MONITOR(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_C_MONITOR", New Object() {company_id, company_key, machine_id, view}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the MONITOR query and returns its DataSet, or throws its error.
    ''' </summary>
    Public Function Endfensavo_get_planned_orders_machine_2_3_C_MONITOR(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_C_MONITORAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String)
        Me.fensavo_get_planned_orders_machine_2_3_C_MONITORAsync(company_id, company_key, machine_id, view, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based MONITOR machine query, reported through its own Completed event, separate from
    ''' the _2_3_C event.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_C_MONITORAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal userState As Object)
        ' The MONITOR query keeps its own delegate field, so its completions never go to the
        ' _2_3_C handler.
        If (Me.fensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted
        End If
        ' Uses the MONITOR operation name with the same four values as the synchronous form.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_C_MONITOR", New Object() {company_id, company_key, machine_id, view}, Me.fensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the MONITOR query outcome in its specific event args type.
    ''' </summary>
    Private Sub Onfensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted(ByVal arg As Object)
        ' No subscriber means the MONITOR result is dropped.
        If (Not (Me.fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machine_2_3_C_MONITORCompleted(Me, New fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The non-MONITOR counterpart. Its attribute gives the action ending in _2_3_C, with the same
    ''' four wrapped parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_get_planned_orders_machine_2_3_C", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_2_3_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String) As System.Data.DataSet
        ' Four values in parameter order, sent under the name
        ' fensavo_get_planned_orders_machine_2_3_C.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_C", New Object() {company_id, company_key, machine_id, view})
        ' The DataSet reply is at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form. The IAsyncResult goes to Endfensavo_get_planned_orders_machine_2_3_C.
    ''' </summary>
    Public Function Beginfensavo_get_planned_orders_machine_2_3_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_C", New Object() {company_id, company_key, machine_id, view}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet from the finished _2_3_C call, or throws its error.
    ''' </summary>
    Public Function Endfensavo_get_planned_orders_machine_2_3_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String)
        Me.fensavo_get_planned_orders_machine_2_3_CAsync(company_id, company_key, machine_id, view, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based _2_3_C query, raised through fensavo_get_planned_orders_machine_2_3_CCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal userState As Object)
        ' The delegate is created once per instance and reused.
        If (Me.fensavo_get_planned_orders_machine_2_3_COperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_2_3_COperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_COperationCompleted
        End If
        ' Sends the four values under the _2_3_C operation name and returns immediately.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_C", New Object() {company_id, company_key, machine_id, view}, Me.fensavo_get_planned_orders_machine_2_3_COperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the _2_3_C outcome to its event.
    ''' </summary>
    Private Sub Onfensavo_get_planned_orders_machine_2_3_COperationCompleted(ByVal arg As Object)
        ' With no handler, the result and any error are lost.
        If (Not (Me.fensavo_get_planned_orders_machine_2_3_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machine_2_3_CCompleted(Me, New fensavo_get_planned_orders_machine_2_3_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The _D variant adds strSortOrder and strAscDesc after view, so the request carries six
    ''' elements. Both strings are passed through unchecked.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_get_planned_orders_machine_2_3_D", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_2_3_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String) As System.Data.DataSet
        ' Six values at positions 0 to 5. The sort field is at 4 and the direction at 5, matching
        ' the parameter order.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_D", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc})
        ' The sorted DataSet reply is taken from index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the _D query. Pass the result to
    ''' Endfensavo_get_planned_orders_machine_2_3_D.
    ''' </summary>
    Public Function Beginfensavo_get_planned_orders_machine_2_3_D(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_D", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the _D query and returns its DataSet, or throws its error.
    ''' </summary>
    Public Function Endfensavo_get_planned_orders_machine_2_3_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String)
        Me.fensavo_get_planned_orders_machine_2_3_DAsync(company_id, company_key, machine_id, view, strSortOrder, strAscDesc, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based _D query, reported through fensavo_get_planned_orders_machine_2_3_DCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal userState As Object)
        ' The delegate is created on the first call and kept.
        If (Me.fensavo_get_planned_orders_machine_2_3_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_2_3_DOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_DOperationCompleted
        End If
        ' Same six values and order as the synchronous _D method. The call does not block.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_D", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc}, Me.fensavo_get_planned_orders_machine_2_3_DOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the _D event with the base class's results, error, cancellation flag and state.
    ''' </summary>
    Private Sub Onfensavo_get_planned_orders_machine_2_3_DOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the _D result is not reported.
        If (Not (Me.fensavo_get_planned_orders_machine_2_3_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machine_2_3_DCompleted(Me, New fensavo_get_planned_orders_machine_2_3_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends only the credentials and machine_id, with no view or sort arguments, to its own
    ''' action. It returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.planning.example/ws/Service1/fensavo_get_planned_orders_machine_specified_order", RequestNamespace:="http://ws.planning.example/ws/Service1", ResponseNamespace:="http://ws.planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_specified_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Three values in parameter order. Invoke blocks until the reply or an exception arrives.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_specified_order", New Object() {company_id, company_key, machine_id})
        ' The DataSet reply is at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form. The IAsyncResult belongs with
    ''' Endfensavo_get_planned_orders_machine_specified_order.
    ''' </summary>
    Public Function Beginfensavo_get_planned_orders_machine_specified_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_specified_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet from the finished call, or throws its error.
    ''' </summary>
    Public Function Endfensavo_get_planned_orders_machine_specified_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_specified_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_planned_orders_machine_specified_orderAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form, reported through
    ''' fensavo_get_planned_orders_machine_specified_orderCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_machine_specified_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is created once and reused by later calls.
        If (Me.fensavo_get_planned_orders_machine_specified_orderOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_specified_orderOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_specified_orderOperationCompleted
        End If
        ' Sends the three values and returns without waiting.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_specified_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_planned_orders_machine_specified_orderOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the outcome in the specified-order event args and raises the event.
    ''' </summary>
    Private Sub Onfensavo_get_planned_orders_machine_specified_orderOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the DataSet or error from this call is discarded.
        If (Not (Me.fensavo_get_planned_orders_machine_specified_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_machine_specified_orderCompleted(Me, New fensavo_get_planned_orders_machine_specified_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
