' Calls operations of a remote SOAP web service over HTTP for the rest of the program: order
' transaction queries, machine status checks, order restart and update, deletion of report
' settings, and creation of dashboard links. Each operation is offered up to four ways. A blocking
' call goes through Invoke, a Begin/End pair goes through BeginInvoke and EndInvoke, and Async
' overloads go through InvokeAsync. A private completion handler turns the framework's raw result
' into a typed Completed event. The Async path shares per-operation delegate fields, created on
' first use, and per-operation event fields that decide whether anything is raised. Every request
' sends company_id and company_key first.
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
    ''' Runs when an asynchronous is_machine_erp_connected call finishes. arg is the
    ''' InvokeCompletedEventArgs the base class built, holding the raw results array, any error, the
    ''' cancel flag and the caller's userState.
    ''' </summary>
    Private Sub Onfensavo_is_machine_erp_connectedOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached, so this check skips
        ' building event args nobody would receive. A call finished with no subscriber ends
        ' silently, even one that failed.
        If (Not (Me.fensavo_is_machine_erp_connectedCompletedEvent) Is Nothing) Then
            ' The cast throws InvalidCastException for any other type of arg. InvokeAsync hands
            ' exactly this type to the delegate registered with it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is forwarded as is, and unpacking it is left to the typed
            ' event args class. Error, Cancelled and UserState are passed through so a handler can
            ' tell a failure, a cancellation and which call it was.
            RaiseEvent fensavo_is_machine_erp_connectedCompleted(Me, New fensavo_is_machine_erp_connectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAPAction header and the request and response namespaces. Literal
    ''' use with Wrapped style puts the parameters as child elements of one element named after the
    ''' operation. Those element names come from the parameter names, so renaming a parameter
    ''' changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp_16_1" & _ 
        "_33", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must match
        ' the method name exactly. The array order must follow the parameter order, and to_time is
        ' written as an XML dateTime. The call blocks until the response arrives and throws on a
        ' SOAP fault or a transport failure.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id})
        ' Element 0 of the results array is the return value, and this operation has no out
        ' parameters behind it. If the response carries no value, results(0) is Nothing and the
        ' cast returns a Nothing DataSet, so callers must check before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns at once. callback, if given, runs when
    ''' the response arrives, and asyncState comes back on the returned IAsyncResult. The handle
    ''' must later go to the matching End method to get the DataSet or the failure.
    ''' </summary>
    Public Function Beginfensavo_get_quantity_transactions_order_erp_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_quantity_transactions_order_erp_16_1_33(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits until the request begun by BeginInvoke has finished. It then returns the
        ' results array or rethrows the exception that ended the call, so errors in the Begin/End
        ' path surface here and not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the event-based call with Nothing as userState. Concurrent calls made through this
    ''' overload therefore cannot be told apart in the Completed handler by their state.
    ''' </summary>
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        Me.fensavo_get_quantity_transactions_order_erp_16_1_33Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and cached in the field.
        ' Later calls reuse it instead of binding a new delegate each time.
        If (Me.fensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted
        End If
        ' InvokeAsync returns immediately. When the response or an error arrives, the cached
        ' delegate runs the completion handler below, normally on the synchronization context
        ' current when this call was made, such as a UI thread. userState comes back unchanged in
        ' the event args.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the quantity operation. It has the same shape as the handler at the
    ''' top: it checks for subscribers, casts arg, then raises the typed event.
    ''' </summary>
    Private Sub Onfensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_quantity_transactions_order_erp_16_1_33CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_quantity_transactions_order_erp_16_1_33Completed(Me, New fensavo_get_quantity_transactions_order_erp_16_1_33CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same literal, wrapped binding as the quantity operation. The extra
    ''' bolCompress_records parameter becomes its own element in the request, after machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp_1" & _ 
        "6_1_33", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean) As System.Data.DataSet
        ' The flag is written as an XML boolean in fifth position. Moving it in the array without
        ' moving the parameter would send values under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records})
        ' As with the other DataSet operations, a response without a value gives Nothing here
        ' rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the running-transactions call. It takes the same five data arguments in the
    ''' same order, followed by the callback and the state object.
    ''' </summary>
    Public Function Beginfensavo_get_running_transactions_order_erp_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_running_transactions_order_erp_16_1_33(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The handle must come from Beginfensavo_get_running_transactions_order_erp_16_1_33. A
        ' handle from another Begin method is rejected or yields the wrong result type.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_running_transactions_order_erp_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean)
        ' Forwards the five data arguments unchanged and supplies Nothing as userState.
        Me.fensavo_get_running_transactions_order_erp_16_1_33Async(company_id, company_key, to_time, machine_id, bolCompress_records, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_running_transactions_order_erp_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal userState As Object)
        ' This test runs on every call, but only the first call on a given client instance assigns
        ' the field.
        If (Me.fensavo_get_running_transactions_order_erp_16_1_33OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp_16_1_33OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_16_1_33OperationCompleted
        End If
        ' Two calls running at once on one instance both complete through the same handler and the
        ' same event. Only userState separates them in the event args.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp_16_1_33", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, Me.fensavo_get_running_transactions_order_erp_16_1_33OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the running-transactions Completed event from the framework's callback, after the
    ''' same subscriber check used for the other operations.
    ''' </summary>
    Private Sub Onfensavo_get_running_transactions_order_erp_16_1_33OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_running_transactions_order_erp_16_1_33CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args, so a handler
            ' should look at Error before it reads any result.
            RaiseEvent fensavo_get_running_transactions_order_erp_16_1_33Completed(Me, New fensavo_get_running_transactions_order_erp_16_1_33CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from the variant above only in the operation name, which selects another SOAPAction
    ''' and another request element. The arguments and the DataSet return type are the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp_1" & _ 
        "6_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_running_transactions_order_erp_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean) As System.Data.DataSet
        ' Sends the same five arguments in the same order as the earlier variant, under this
        ' operation's name string.
        Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records})
        ' Returns Nothing if the response holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking. Pass the returned handle to
    ''' Endfensavo_get_running_transactions_order_erp_16_1_81, not to the other variant's End
    ''' method.
    ''' </summary>
    Public Function Beginfensavo_get_running_transactions_order_erp_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_running_transactions_order_erp_16_1_81(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the matching Begin call has finished, then returns its results or rethrows
        ' its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_running_transactions_order_erp_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean)
        ' Calls the overload that takes userState, passing Nothing.
        Me.fensavo_get_running_transactions_order_erp_16_1_81Async(company_id, company_key, to_time, machine_id, bolCompress_records, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_running_transactions_order_erp_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal bolCompress_records As Boolean, ByVal userState As Object)
        ' Lazily binds this variant's own completion handler. Each operation has its own delegate
        ' field, so completions of different operations never share a handler.
        If (Me.fensavo_get_running_transactions_order_erp_16_1_81OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_transactions_order_erp_16_1_81OperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_16_1_81OperationCompleted
        End If
        ' The request is queued and this method returns. The outcome arrives only through the
        ' Completed event raised by the handler below.
        Me.InvokeAsync("fensavo_get_running_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id, bolCompress_records}, Me.fensavo_get_running_transactions_order_erp_16_1_81OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_running_transactions_order_erp_16_1_81OperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the finished call and any error it carries are dropped.
        If (Not (Me.fensavo_get_running_transactions_order_erp_16_1_81CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework result in this variant's own event args type and raises its
            ' event.
            RaiseEvent fensavo_get_running_transactions_order_erp_16_1_81Completed(Me, New fensavo_get_running_transactions_order_erp_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same four arguments as the earlier quantity variant, with no compression flag. Only the
    ''' operation name differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quantity_transactions_order_erp_1" & _ 
        "6_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_quantity_transactions_order_erp_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String) As System.Data.DataSet
        ' Synchronous call; the argument order company_id, company_key, to_time, machine_id must
        ' match the parameter list.
        Dim results() As Object = Me.Invoke("fensavo_get_quantity_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id})
        ' A nil response yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_quantity_transactions_order_erp_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns the handle, with callback and asyncState passed to
        ' BeginInvoke.
        Return Me.BeginInvoke("fensavo_get_quantity_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_quantity_transactions_order_erp_16_1_81(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any SOAP fault or network error from the call started by Begin is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String)
        ' Supplies Nothing as userState.
        Me.fensavo_get_quantity_transactions_order_erp_16_1_81Async(company_id, company_key, to_time, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_quantity_transactions_order_erp_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal machine_id As String, ByVal userState As Object)
        ' Binds the completion delegate only if it has not been bound yet on this instance.
        If (Me.fensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted Is Nothing) Then
            Me.fensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted = AddressOf Me.Onfensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted
        End If
        ' Returns at once. Completion is reported through the handler bound above.
        Me.InvokeAsync("fensavo_get_quantity_transactions_order_erp_16_1_81", New Object() {company_id, company_key, to_time, machine_id}, Me.fensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.fensavo_get_quantity_transactions_order_erp_16_1_81CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results and status fields to the typed event args.
            RaiseEvent fensavo_get_quantity_transactions_order_erp_16_1_81Completed(Me, New fensavo_get_quantity_transactions_order_erp_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' time is a String here, not a Date, so it is sent exactly as given with no dateTime
    ''' formatting. machine_id also comes before time, the reverse of the transaction queries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_machine_running_order_16_1_33", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_is_machine_running_order_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time As String) As Boolean
        ' Arguments go in the order company_id, company_key, machine_id, time.
        Dim results() As Object = Me.Invoke("fensavo_is_machine_running_order_16_1_33", New Object() {company_id, company_key, machine_id, time})
        ' CType of Nothing to Boolean gives False, so a response without a value reads as False
        ' instead of throwing.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_is_machine_running_order_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; the Boolean answer is only available from the matching End call.
        Return Me.BeginInvoke("fensavo_is_machine_running_order_16_1_33", New Object() {company_id, company_key, machine_id, time}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_is_machine_running_order_16_1_33(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure from the call, so a failed check is not silently reported as False
        ' here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_is_machine_running_order_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time As String)
        ' Passes Nothing as userState.
        Me.fensavo_is_machine_running_order_16_1_33Async(company_id, company_key, machine_id, time, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_is_machine_running_order_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time As String, ByVal userState As Object)
        ' First-use binding of this operation's completion delegate.
        If (Me.fensavo_is_machine_running_order_16_1_33OperationCompleted Is Nothing) Then
            Me.fensavo_is_machine_running_order_16_1_33OperationCompleted = AddressOf Me.Onfensavo_is_machine_running_order_16_1_33OperationCompleted
        End If
        ' The four arguments keep the same order as in the synchronous form.
        Me.InvokeAsync("fensavo_is_machine_running_order_16_1_33", New Object() {company_id, company_key, machine_id, time}, Me.fensavo_is_machine_running_order_16_1_33OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_is_machine_running_order_16_1_33OperationCompleted(ByVal arg As Object)
        ' No event args are built unless a handler is subscribed.
        If (Not (Me.fensavo_is_machine_running_order_16_1_33CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the Boolean result, still inside the raw Results array, to the typed event
            ' args along with the error and cancel status.
            RaiseEvent fensavo_is_machine_running_order_16_1_33Completed(Me, New fensavo_is_machine_running_order_16_1_33CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_order is an Integer and is written as an XML int. strCard_no is a String sent as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_man_factor_SF175", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_man_factor_SF175(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String) As System.Data.DataSet
        ' Blocks until the response arrives. Arguments go in the order company_id, company_key,
        ' p_order, strCard_no.
        Dim results() As Object = Me.Invoke("fensavo_get_man_factor_SF175", New Object() {company_id, company_key, p_order, strCard_no})
        ' Returns Nothing when the server sends no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_man_factor_SF175(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; pass the handle to the matching End method.
        Return Me.BeginInvoke("fensavo_get_man_factor_SF175", New Object() {company_id, company_key, p_order, strCard_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_man_factor_SF175(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and rethrows any error from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_man_factor_SF175Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String)
        ' Supplies Nothing as userState.
        Me.fensavo_get_man_factor_SF175Async(company_id, company_key, p_order, strCard_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_man_factor_SF175Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String, ByVal userState As Object)
        ' Creates this operation's completion delegate once and then reuses it.
        If (Me.fensavo_get_man_factor_SF175OperationCompleted Is Nothing) Then
            Me.fensavo_get_man_factor_SF175OperationCompleted = AddressOf Me.Onfensavo_get_man_factor_SF175OperationCompleted
        End If
        ' Queues the request and returns immediately.
        Me.InvokeAsync("fensavo_get_man_factor_SF175", New Object() {company_id, company_key, p_order, strCard_no}, Me.fensavo_get_man_factor_SF175OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_man_factor_SF175OperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no handler is attached.
        If (Not (Me.fensavo_get_man_factor_SF175CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes results, error, cancel flag and state to the typed event args.
            RaiseEvent fensavo_get_man_factor_SF175Completed(Me, New fensavo_get_man_factor_SF175CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a String rather than a DataSet. strNew_values is a string array and is written as a
    ''' single element holding one child element per entry.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_restart_order_with_new_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_restart_order_with_new_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String) As String
        ' The array is placed in the argument list as one object. Because Invoke blocks until the
        ' exchange finishes, changing the array after this call returns cannot affect the request.
        Dim results() As Object = Me.Invoke("fensavo_restart_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values})
        ' The returned String is Nothing if the response carries no value.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_restart_order_with_new_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; all five data arguments are captured in the argument array before the
        ' request starts.
        Return Me.BeginInvoke("fensavo_restart_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_restart_order_with_new_data(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any failure from the restart request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_restart_order_with_new_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String)
        ' Passes Nothing as userState.
        Me.fensavo_restart_order_with_new_dataAsync(company_id, company_key, strMachine_id, strCard_no, strNew_values, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_restart_order_with_new_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String, ByVal userState As Object)
        ' Binds the completion delegate the first time only.
        If (Me.fensavo_restart_order_with_new_dataOperationCompleted Is Nothing) Then
            Me.fensavo_restart_order_with_new_dataOperationCompleted = AddressOf Me.Onfensavo_restart_order_with_new_dataOperationCompleted
        End If
        ' Returns immediately. The String result arrives only through the Completed event.
        Me.InvokeAsync("fensavo_restart_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values}, Me.fensavo_restart_order_with_new_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_restart_order_with_new_dataOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome of the restart call is not reported anywhere.
        If (Not (Me.fensavo_restart_order_with_new_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results and status to the typed event args.
            RaiseEvent fensavo_restart_order_with_new_dataCompleted(Me, New fensavo_restart_order_with_new_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same argument shape and String result as the restart operation; only the operation name, and
    ''' with it the SOAPAction, differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_order_with_new_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_order_with_new_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String) As String
        ' Arguments go in the order company_id, company_key, strMachine_id, strCard_no,
        ' strNew_values.
        Dim results() As Object = Me.Invoke("fensavo_update_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values})
        ' Returns Nothing when the response holds no value.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginfensavo_update_order_with_new_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the update request.
        Return Me.BeginInvoke("fensavo_update_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_order_with_new_data(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the update request and rethrows its failure, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_update_order_with_new_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String)
        ' Supplies Nothing as userState.
        Me.fensavo_update_order_with_new_dataAsync(company_id, company_key, strMachine_id, strCard_no, strNew_values, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_order_with_new_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal strNew_values() As String, ByVal userState As Object)
        ' First-use binding of the completion delegate.
        If (Me.fensavo_update_order_with_new_dataOperationCompleted Is Nothing) Then
            Me.fensavo_update_order_with_new_dataOperationCompleted = AddressOf Me.Onfensavo_update_order_with_new_dataOperationCompleted
        End If
        ' Queues the update request and returns at once.
        Me.InvokeAsync("fensavo_update_order_with_new_data", New Object() {company_id, company_key, strMachine_id, strCard_no, strNew_values}, Me.fensavo_update_order_with_new_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_order_with_new_dataOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nobody is subscribed.
        If (Not (Me.fensavo_update_order_with_new_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies results and status into the typed event args.
            RaiseEvent fensavo_update_order_with_new_dataCompleted(Me, New fensavo_update_order_with_new_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' record_no is an Integer and is written as an XML int. The operation returns a DataSet, not a
    ''' status value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_report_settings_by_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_delete_report_settings_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal record_no As Integer, ByVal report_name As String) As System.Data.DataSet
        ' Arguments go in the order company_id, company_key, user_name, record_no, report_name.
        Dim results() As Object = Me.Invoke("fensavo_delete_report_settings_by_record_no", New Object() {company_id, company_key, user_name, record_no, report_name})
        ' Returns Nothing if the response carries no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_delete_report_settings_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal record_no As Integer, ByVal report_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; pass the handle to the matching End method.
        Return Me.BeginInvoke("fensavo_delete_report_settings_by_record_no", New Object() {company_id, company_key, user_name, record_no, report_name}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_delete_report_settings_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure from the delete request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_delete_report_settings_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal record_no As Integer, ByVal report_name As String)
        ' Passes Nothing as userState.
        Me.fensavo_delete_report_settings_by_record_noAsync(company_id, company_key, user_name, record_no, report_name, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_delete_report_settings_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal record_no As Integer, ByVal report_name As String, ByVal userState As Object)
        ' Binds the completion delegate on first use.
        If (Me.fensavo_delete_report_settings_by_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_delete_report_settings_by_record_noOperationCompleted = AddressOf Me.Onfensavo_delete_report_settings_by_record_noOperationCompleted
        End If
        ' Queues the request and returns immediately.
        Me.InvokeAsync("fensavo_delete_report_settings_by_record_no", New Object() {company_id, company_key, user_name, record_no, report_name}, Me.fensavo_delete_report_settings_by_record_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_delete_report_settings_by_record_noOperationCompleted(ByVal arg As Object)
        ' The outcome is dropped when no handler is attached.
        If (Not (Me.fensavo_delete_report_settings_by_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancel flag and state to the typed event args.
            RaiseEvent fensavo_delete_report_settings_by_record_noCompleted(Me, New fensavo_delete_report_settings_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three Integer values, dashboard_id, dashboard_object_id and layer, each written as an
    ''' XML int and returned as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_dashboard_links_16_1_35", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_dashboard_links_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer As Integer) As System.Data.DataSet
        ' The array order must follow the parameter list.
        Dim results() As Object = Me.Invoke("fensavo_create_dashboard_links_16_1_35", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer})
        ' Returns Nothing when the server sends no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_create_dashboard_links_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking.
        Return Me.BeginInvoke("fensavo_create_dashboard_links_16_1_35", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_create_dashboard_links_16_1_35(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the request and rethrows any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_create_dashboard_links_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer As Integer)
        ' Forwards the three Integer arguments and adds Nothing as userState.
        Me.fensavo_create_dashboard_links_16_1_35Async(company_id, company_key, dashboard_id, dashboard_object_id, layer, Nothing)
    End Sub
    
End Class
