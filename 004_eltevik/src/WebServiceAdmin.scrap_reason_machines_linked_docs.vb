' Client-side proxy methods for an administrative SOAP service. They cover links between scrap
' reasons and machines, manually linked documents, tools, part types and languages. Most
' operations can be called three ways: a blocking method that sends a wrapped literal request and
' casts the first returned value, a Begin/End pair built on IAsyncResult, and an Async method that
' reports back through a Completed event. Each Async path creates its SendOrPostCallback once,
' stores it in a per-operation field and reuses it afterwards. Every request array starts with
' company_id and company_key, and the remaining values follow in the same positional order as the
' method's parameters.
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
    
    ''' <summary>
    ''' Starts a non-blocking call and returns at once; the outcome comes back only through the
    ''' Completed event. The callback field is filled on the first call and reused by every later
    ''' call, so no new delegate is built each time. userState is handed back unchanged in the event
    ''' arguments, which lets a caller with several overlapping requests tell their results apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_available_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_get_available_machines_having_scrap_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machines_having_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_get_available_machines_having_scrap_reasonOperationCompleted
        End If
        ' The name given to InvokeAsync must match a method of this class that carries the SOAP
        ' attribute, because the protocol reads the message layout from that method. The values in
        ' the array are bound to its parameters by position, so the order company_id, company_key,
        ' code matters.
        Me.InvokeAsync("fensavo_get_available_machines_having_scrap_reason", New Object() {company_id, company_key, code}, Me.fensavo_get_available_machines_having_scrap_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the asynchronous request finishes. InvokeAsync posts this callback through the
    ''' synchronization context captured when the call started, so a handler can touch UI objects
    ''' created on that thread.
    ''' </summary>
    Private Sub Onfensavo_get_available_machines_having_scrap_reasonOperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is Nothing while no handler is attached. In that case no
        ' args object is built and nothing observes the result or any error.
        If (Not (Me.fensavo_get_available_machines_having_scrap_reasonCompletedEvent) Is Nothing) Then
            ' The protocol passes an InvokeCompletedEventArgs as arg. The cast exposes Results,
            ' Error, Cancelled and UserState so they can be copied into the operation-specific
            ' type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, and reading the return value out of it is left
            ' to the derived args type. A handler should check Error and Cancelled before reading
            ' the result, because a failed call has no usable value.
            RaiseEvent fensavo_get_available_machines_having_scrap_reasonCompleted(Me, New fensavo_get_available_machines_having_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With the Wrapped style, the request body is one element named after the operation, and each
    ''' parameter becomes a child element in declared order. Literal use means the XML follows the
    ''' schema directly, without SOAP encoding type annotations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_selected_machines_having_scrap_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String) As System.Data.DataSet
        ' Invoke blocks until the response arrives, and a SOAP fault from the server surfaces here
        ' as an exception. results holds the return value at index 0, followed by any ByRef
        ' values; there are none here, so only index 0 is read.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_machines_having_scrap_reason", New Object() {company_id, company_key, code})
        ' If the response carries no dataset the cast yields Nothing, so callers must allow for a
        ' null result rather than assume an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request as the blocking method but returns at once. callback may be Nothing,
    ''' in which case the caller waits or polls through the returned IAsyncResult. asyncState is
    ''' exposed later as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_selected_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_selected_machines_having_scrap_reason", New Object() {company_id, company_key, code}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by the matching Begin call. It blocks if the
    ''' response has not arrived yet, and any transport error or fault is thrown here rather than
    ''' from Begin.
    ''' </summary>
    Public Function Endfensavo_get_selected_machines_having_scrap_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that forwards Nothing as userState, so the Completed handler cannot
    ''' tell this call apart from others by its state object.
    ''' </summary>
    Public Overloads Sub fensavo_get_selected_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String)
        Me.fensavo_get_selected_machines_having_scrap_reasonAsync(company_id, company_key, code, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy set-up as the other Async methods. The callback field for this operation is
    ''' assigned only while it is still Nothing, then reused for every later call on this instance.
    ''' </summary>
    Public Overloads Sub fensavo_get_selected_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_get_selected_machines_having_scrap_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_get_selected_machines_having_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_get_selected_machines_having_scrap_reasonOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_selected_machines_having_scrap_reason", New Object() {company_id, company_key, code}, Me.fensavo_get_selected_machines_having_scrap_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion data into the selected-machines args type. The event is raised
    ''' only when at least one handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_selected_machines_having_scrap_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_selected_machines_having_scrap_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_selected_machines_having_scrap_reasonCompleted(Me, New fensavo_get_selected_machines_having_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Links a machine to a scrap reason code on the server and returns the service's Boolean
    ''' answer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_add_machines_having_scrap_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String) As Boolean
        ' Here machine_id comes before code. The delete operation below takes them in the opposite
        ' order, and since both are strings a swapped call still compiles, so each method's own
        ' parameter order must be followed.
        Dim results() As Object = Me.Invoke("fensavo_add_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id, code})
        ' results(0) is converted with CType. A missing value converts to False, so a reply
        ' without a return value reads the same as a refusal.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the add operation. The four request values keep the order machine_id then
    ''' code, matching the blocking method.
    ''' </summary>
    Public Function Beginfensavo_add_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_add_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id, code}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends an add call started by the Begin method above and converts index 0 to Boolean, so an
    ''' absent value again becomes False.
    ''' </summary>
    Public Function Endfensavo_add_machines_having_scrap_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so the Completed handler gets no state
    ''' object for this call.
    ''' </summary>
    Public Overloads Sub fensavo_add_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String)
        Me.fensavo_add_machines_having_scrap_reasonAsync(company_id, company_key, machine_id, code, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field is initialised on first use only. The request array must keep machine_id
    ''' before code to match the synchronous signature that defines the message.
    ''' </summary>
    Public Overloads Sub fensavo_add_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal code As String, ByVal userState As Object)
        If (Me.fensavo_add_machines_having_scrap_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_add_machines_having_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_add_machines_having_scrap_reasonOperationCompleted
        End If
        Me.InvokeAsync("fensavo_add_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id, code}, Me.fensavo_add_machines_having_scrap_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the captured synchronization context; the add-specific args receive the raw
    ''' Results array along with the error and cancel flags.
    ''' </summary>
    Private Sub Onfensavo_add_machines_having_scrap_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_add_machines_having_scrap_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_add_machines_having_scrap_reasonCompleted(Me, New fensavo_add_machines_having_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Removes one machine from a scrap reason code. Unlike the add operation, code is sent before
    ''' machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_machines_having_scrap_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String) As Boolean
        ' The array order company_id, company_key, code, machine_id mirrors this method's own
        ' parameters, which is what the positional binding requires.
        Dim results() As Object = Me.Invoke("fensavo_delete_machines_having_scrap_reason", New Object() {company_id, company_key, code, machine_id})
        ' A missing return value converts to False through CType, the same as an explicit false
        ' from the service.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the single delete. It keeps the code-then-machine_id order of the blocking
    ''' method, not the order used by add.
    ''' </summary>
    Public Function Beginfensavo_delete_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_machines_having_scrap_reason", New Object() {company_id, company_key, code, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the delete finishes and rethrows any failure from the call before converting
    ''' the result to Boolean.
    ''' </summary>
    Public Function Endfensavo_delete_machines_having_scrap_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String)
        Me.fensavo_delete_machines_having_scrap_reasonAsync(company_id, company_key, code, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Sets the delete callback once, then starts the call. Arguments keep the code-then-machine_id
    ''' order.
    ''' </summary>
    Public Overloads Sub fensavo_delete_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_machines_having_scrap_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machines_having_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_machines_having_scrap_reasonOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_machines_having_scrap_reason", New Object() {company_id, company_key, code, machine_id}, Me.fensavo_delete_machines_having_scrap_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The delete completion is passed on only when a handler is attached. Otherwise the outcome,
    ''' including any error, goes unobserved.
    ''' </summary>
    Private Sub Onfensavo_delete_machines_having_scrap_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_machines_having_scrap_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_machines_having_scrap_reasonCompleted(Me, New fensavo_delete_machines_having_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only machine_id besides the company pair, with no scrap reason code. The request
    ''' therefore covers the machine as a whole rather than a single code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_all_machines_having_scrap_reason", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_all_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Three values are sent, in the order the parameters are declared.
        Dim results() As Object = Me.Invoke("fensavo_delete_all_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id})
        ' The Boolean comes from results(0), and Nothing converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of delete-all. The caller's callback and asyncState pass straight through to
    ''' BeginInvoke.
    ''' </summary>
    Public Function Beginfensavo_delete_all_machines_having_scrap_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_all_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Matching End call; it must receive the IAsyncResult produced by the delete-all Begin method.
    ''' </summary>
    Public Function Endfensavo_delete_all_machines_having_scrap_reason(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload without state; it forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_all_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_delete_all_machines_having_scrap_reasonAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delete-all callback field is separate from the single-delete one, so each operation
    ''' raises only its own Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_delete_all_machines_having_scrap_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_all_machines_having_scrap_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_delete_all_machines_having_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_all_machines_having_scrap_reasonOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_all_machines_having_scrap_reason", New Object() {company_id, company_key, machine_id}, Me.fensavo_delete_all_machines_having_scrap_reasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Re-wraps the completion data into the delete-all args type before raising the event on the
    ''' captured context.
    ''' </summary>
    Private Sub Onfensavo_delete_all_machines_having_scrap_reasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_all_machines_having_scrap_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_all_machines_having_scrap_reasonCompleted(Me, New fensavo_delete_all_machines_having_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the manually linked documents using only the company pair; no filter value is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_manually_linked_docs", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_manually_linked_docs(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' With only two values, the request carries just company_id and company_key as child
        ' elements.
        Dim results() As Object = Me.Invoke("fensavo_get_manually_linked_docs", New Object() {company_id, company_key})
        ' Nothing comes back as Nothing rather than as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the document query.
    ''' </summary>
    Public Function Beginfensavo_get_manually_linked_docs(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_manually_linked_docs", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet from index 0 once the response is in; any failure is thrown here.
    ''' </summary>
    Public Function Endfensavo_get_manually_linked_docs(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the state-taking overload with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_manually_linked_docsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_manually_linked_docsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Initialises the document-query callback on first use and starts the two-argument request.
    ''' </summary>
    Public Overloads Sub fensavo_get_manually_linked_docsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_manually_linked_docsOperationCompleted Is Nothing) Then
            Me.fensavo_get_manually_linked_docsOperationCompleted = AddressOf Me.Onfensavo_get_manually_linked_docsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_manually_linked_docs", New Object() {company_id, company_key}, Me.fensavo_get_manually_linked_docsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event is raised only when a handler is attached; otherwise the completion is discarded.
    ''' </summary>
    Private Sub Onfensavo_get_manually_linked_docsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_manually_linked_docsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_manually_linked_docsCompleted(Me, New fensavo_get_manually_linked_docsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deletes a manually linked document identified by an integer record_no. Unlike the operations
    ''' above, it returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_manually_linked_docs", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_manually_linked_docs(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
        ' The Integer record_no is boxed into the Object array. The serializer writes it as a
        ' numeric element from the method's declared parameter type.
        Dim results() As Object = Me.Invoke("fensavo_delete_manually_linked_docs", New Object() {company_id, company_key, record_no})
        ' CType to String leaves a missing value as Nothing, so callers should test for Nothing as
        ' well as for text content.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the document delete; record_no is boxed the same way as in the blocking call.
    ''' </summary>
    Public Function Beginfensavo_delete_manually_linked_docs(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_manually_linked_docs", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if needed, rethrows any call failure, then returns the String at index 0, or Nothing.
    ''' </summary>
    Public Function Endfensavo_delete_manually_linked_docs(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_manually_linked_docsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_manually_linked_docsAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the callback for the document delete and sends company_id, company_key and
    ''' record_no in that order.
    ''' </summary>
    Public Overloads Sub fensavo_delete_manually_linked_docsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_manually_linked_docsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_manually_linked_docsOperationCompleted = AddressOf Me.Onfensavo_delete_manually_linked_docsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_manually_linked_docs", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_manually_linked_docsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the String-returning completion on through the delete-specific args type.
    ''' </summary>
    Private Sub Onfensavo_delete_manually_linked_docsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_manually_linked_docsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_manually_linked_docsCompleted(Me, New fensavo_delete_manually_linked_docsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Queries tools, passing tool_type_filter through unchanged. Any meaning of an empty or
    ''' Nothing filter is decided by the service, not by this method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_tools_3_0_D", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_tools_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal tool_type_filter As String) As System.Data.DataSet
        ' The filter is the third positional value, after the company pair.
        Dim results() As Object = Me.Invoke("fensavo_get_tools_3_0_D", New Object() {company_id, company_key, tool_type_filter})
        ' As with the other DataSet queries, a missing result becomes Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the tools query with the same three request values.
    ''' </summary>
    Public Function Beginfensavo_get_tools_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal tool_type_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_tools_3_0_D", New Object() {company_id, company_key, tool_type_filter}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the tools query and casts index 0 to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_tools_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_tools_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_type_filter As String)
        Me.fensavo_get_tools_3_0_DAsync(company_id, company_key, tool_type_filter, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback set once per instance; the request carries the filter after the company pair.
    ''' </summary>
    Public Overloads Sub fensavo_get_tools_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_type_filter As String, ByVal userState As Object)
        If (Me.fensavo_get_tools_3_0_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_tools_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_tools_3_0_DOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_tools_3_0_D", New Object() {company_id, company_key, tool_type_filter}, Me.fensavo_get_tools_3_0_DOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the tools Completed event only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_tools_3_0_DOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_tools_3_0_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_tools_3_0_DCompleted(Me, New fensavo_get_tools_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists manually linked documents for parts, again keyed only by the company pair.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_part_list_manually_linked_documents", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_list_manually_linked_documents(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only two values are sent, with no filter.
        Dim results() As Object = Me.Invoke("fensavo_get_part_list_manually_linked_documents", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form; callback and asyncState are handed to BeginInvoke unchanged.
    ''' </summary>
    Public Function Beginfensavo_get_part_list_manually_linked_documents(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_part_list_manually_linked_documents", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the part document list arrives and rethrows any failure.
    ''' </summary>
    Public Function Endfensavo_get_part_list_manually_linked_documents(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_list_manually_linked_documentsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_part_list_manually_linked_documentsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Stores the callback on first use, then starts the two-argument request.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_list_manually_linked_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_part_list_manually_linked_documentsOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_list_manually_linked_documentsOperationCompleted = AddressOf Me.Onfensavo_get_part_list_manually_linked_documentsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_part_list_manually_linked_documents", New Object() {company_id, company_key}, Me.fensavo_get_part_list_manually_linked_documentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Copies Results, Error, Cancelled and UserState into the part-document args type.
    ''' </summary>
    Private Sub Onfensavo_get_part_list_manually_linked_documentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_part_list_manually_linked_documentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_part_list_manually_linked_documentsCompleted(Me, New fensavo_get_part_list_manually_linked_documentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Retrieves part types for the company.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_part_type", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_type(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The request holds just the company pair.
        Dim results() As Object = Me.Invoke("fensavo_get_part_type", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the part type query.
    ''' </summary>
    Public Function Beginfensavo_get_part_type(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_part_type", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the part type query; index 0 is the returned DataSet or Nothing.
    ''' </summary>
    Public Function Endfensavo_get_part_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_typeAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_part_typeAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' The part type callback field is filled once and reused on later calls.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_part_typeOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_typeOperationCompleted = AddressOf Me.Onfensavo_get_part_typeOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_part_type", New Object() {company_id, company_key}, Me.fensavo_get_part_typeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the part type event only when a handler listens.
    ''' </summary>
    Private Sub Onfensavo_get_part_typeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_part_typeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_part_typeCompleted(Me, New fensavo_get_part_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Retrieves languages for the company.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_language", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_language(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two positional values, company_id then company_key.
        Dim results() As Object = Me.Invoke("fensavo_get_language", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the language query.
    ''' </summary>
    Public Function Beginfensavo_get_language(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_language", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the language query and rethrows any error from the call.
    ''' </summary>
    Public Function Endfensavo_get_language(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_languageAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_languageAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the language callback, then starts the request.
    ''' </summary>
    Public Overloads Sub fensavo_get_languageAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_languageOperationCompleted Is Nothing) Then
            Me.fensavo_get_languageOperationCompleted = AddressOf Me.Onfensavo_get_languageOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_language", New Object() {company_id, company_key}, Me.fensavo_get_languageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the language completion on only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_languageOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_languageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_languageCompleted(Me, New fensavo_get_languageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads translation data between two languages. language_from and language_to are both
    ''' strings, so swapping them compiles but sends the pair the other way round.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_load_languages_for_translations", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_load_languages_for_translations(ByVal company_id As String, ByVal company_key As String, ByVal language_from As String, ByVal language_to As String) As System.Data.DataSet
        ' The four values go out in declared order, with language_from before language_to.
        Dim results() As Object = Me.Invoke("fensavo_load_languages_for_translations", New Object() {company_id, company_key, language_from, language_to})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form; the language pair keeps the same order as the blocking call.
    ''' </summary>
    Public Function Beginfensavo_load_languages_for_translations(ByVal company_id As String, ByVal company_key As String, ByVal language_from As String, ByVal language_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_load_languages_for_translations", New Object() {company_id, company_key, language_from, language_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet at index 0 after the call finishes, or rethrows its error.
    ''' </summary>
    Public Function Endfensavo_load_languages_for_translations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the translation load without a state object by forwarding Nothing as userState to the
    ''' five-argument overload.
    ''' </summary>
    Public Overloads Sub fensavo_load_languages_for_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal language_from As String, ByVal language_to As String)
        Me.fensavo_load_languages_for_translationsAsync(company_id, company_key, language_from, language_to, Nothing)
    End Sub
    
End Class
