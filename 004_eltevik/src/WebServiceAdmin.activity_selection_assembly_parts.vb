' Client proxy for an admin SOAP web service. Most remote operations come in four forms: a
' blocking call, a Begin/End pair and two event-based Async overloads. All of them go through the
' inherited Invoke, BeginInvoke, EndInvoke and InvokeAsync of SoapHttpClientProtocol. Each form
' packs its arguments into an object array in declared parameter order and casts element 0 of the
' reply to the declared return type. The Async overloads share per-operation callback fields that
' are filled on first use, and those callbacks turn the framework's completion data into
' operation-specific event arguments before raising the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This attribute controls the wire format. Its first argument becomes the SOAPAction HTTP
        ''' header, both wrapper elements use the given XML namespace, Literal use sends plain
        ''' schema-described XML without SOAP encoding, and Wrapped style nests each parameter as a
        ''' child of one element named after the operation. The server binding must match all of
        ''' these settings, or the request is rejected or deserialized wrongly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activity_selection_16_1_9", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean) As System.Data.DataSet
            ' Invoke finds this proxy method by the name string, so the string must equal the
            ' method name exactly. The array is serialized by position against the declared
            ' parameters, so company_id, company_key, owner, type and is_user must stay in this
            ' order. The call blocks for up to the inherited Timeout and throws a SoapException
            ' for a server fault or a WebException for transport errors.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user})
            ' Element 0 of the returned array is the deserialized return value, and any ByRef
            ' parameters would follow it. If the response carries no DataSet, results(0) is
            ' Nothing and so is the cast result, so callers must allow for a Nothing return.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking the caller. The callback may run on another
        ''' thread when the response arrives, and asyncState comes back through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the request started by the matching Begin call and rethrows any
        ''' fault or transport error here, not in the callback. Only the IAsyncResult returned by
        ''' the Begin method for this operation may be passed in.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_selection_16_1_9(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a handler receiving several overlapping completions
        ''' cannot tell them apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean)
            Me.fensavo_get_internal_activity_selection_16_1_9Async(company_id, company_key, owner, type, is_user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. InvokeAsync captures the caller's synchronization context and posts
        ''' the completion back through it, so a call started on a UI thread raises its Completed
        ''' event on that thread. A non-Nothing userState must differ from every other call still
        ''' pending on this proxy, or InvokeAsync throws ArgumentException.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal userState As Object)
            ' The delegate is created on the first Async call and then reused by later calls of
            ' this operation. It only points back to this instance's handler, so sharing it among
            ' pending calls is harmless.
            If (Me.fensavo_get_internal_activity_selection_16_1_9OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_selection_16_1_9OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_selection_16_1_9OperationCompleted
            End If
            ' Uses the same name string and argument order as the blocking call. The outcome
            ' reaches the cached callback as an InvokeCompletedEventArgs holding the results, the
            ' error, the cancellation flag and userState.
            Me.InvokeAsync("fensavo_get_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user}, Me.fensavo_get_internal_activity_selection_16_1_9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object typed as Object, because the delegate signature is a
        ''' SendOrPostCallback.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_selection_16_1_9OperationCompleted(ByVal arg As Object)
            ' Tests the implicit backing field of the Completed event, so no event-argument object
            ' is built when nothing is subscribed.
            If (Not (Me.fensavo_get_internal_activity_selection_16_1_9CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged. A failed
                ' asynchronous call arrives here with Error set instead of as a thrown exception,
                ' so handlers must check Error and Cancelled before reading the result.
                RaiseEvent fensavo_get_internal_activity_selection_16_1_9Completed(Me, New fensavo_get_internal_activity_selection_16_1_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same namespaces, Literal use and Wrapped style as the get operation, but the response
        ''' body holds a single Boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_clear_internal_activity_selection_16_1_9", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_clear_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean) As Boolean
            ' Sends the same five values in the same order as the get operation, with is_user
            ' serialized as a Boolean element.
            Dim results() As Object = Me.Invoke("fensavo_clear_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user})
            ' CType of Nothing to Boolean yields False, so a reply with no value reads as False
            ' instead of raising. A True from the server passes through unchanged.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be kept, because the End method needs it to collect the
        ''' Boolean result.
        ''' </summary>
        Public Function Beginfensavo_clear_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_clear_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A server fault raised during the asynchronous request surfaces here as an exception,
        ''' even though Begin returned normally.
        ''' </summary>
        Public Function Endfensavo_clear_internal_activity_selection_16_1_9(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' With Nothing as userState, CancelAsync cannot target this particular call.
        ''' </summary>
        Public Overloads Sub fensavo_clear_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean)
            Me.fensavo_clear_internal_activity_selection_16_1_9Async(company_id, company_key, owner, type, is_user, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_clear_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal userState As Object)
            ' The cached callback for the clear operation is separate from the one for the get
            ' operation, so each Completed event fires only for its own operation.
            If (Me.fensavo_clear_internal_activity_selection_16_1_9OperationCompleted Is Nothing) Then
                Me.fensavo_clear_internal_activity_selection_16_1_9OperationCompleted = AddressOf Me.Onfensavo_clear_internal_activity_selection_16_1_9OperationCompleted
            End If
            ' While this call is pending, passing the same userState to CancelAsync ends it, and
            ' the Completed event then reports Cancelled as True.
            Me.InvokeAsync("fensavo_clear_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, is_user}, Me.fensavo_clear_internal_activity_selection_16_1_9OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_clear_internal_activity_selection_16_1_9OperationCompleted(ByVal arg As Object)
            ' Nothing is built or raised when no handler is attached, so the Boolean result of an
            ' unobserved call is dropped.
            If (Not (Me.fensavo_clear_internal_activity_selection_16_1_9CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should read the Boolean only when Error is Nothing and Cancelled is
                ' False.
                RaiseEvent fensavo_clear_internal_activity_selection_16_1_9Completed(Me, New fensavo_clear_internal_activity_selection_16_1_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here is_user is declared As String, not Boolean. The value is therefore sent as text,
        ''' and with Option Strict Off a Boolean argument converts implicitly, so True arrives as
        ''' "True".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_internal_activity_selection_16_1_9", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String) As Boolean
            ' value sits between type and is_user. The array holds six elements in that order, and
            ' the positions bind to element names, so swapping the two strings would send each
            ' under the other's name with no error on the client.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, value, is_user})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_internal_activity_selection_16_1_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form carries the same six values, followed by the callback and the state
            ' object.
            Return Me.BeginInvoke("fensavo_create_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, value, is_user}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_internal_activity_selection_16_1_9(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the clear operation, a missing return element becomes False through the
            ' Boolean cast.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String)
            ' Forwards all six values and adds Nothing as the userState.
            Me.fensavo_create_internal_activity_selection_16_1_9Async(company_id, company_key, owner, type, value, is_user, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_internal_activity_selection_16_1_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal userState As Object)
            If (Me.fensavo_create_internal_activity_selection_16_1_9OperationCompleted Is Nothing) Then
                ' The callback field is filled once per proxy instance, and later create calls
                ' reuse it.
                Me.fensavo_create_internal_activity_selection_16_1_9OperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_selection_16_1_9OperationCompleted
            End If
            Me.InvokeAsync("fensavo_create_internal_activity_selection_16_1_9", New Object() {company_id, company_key, owner, type, value, is_user}, Me.fensavo_create_internal_activity_selection_16_1_9OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_internal_activity_selection_16_1_9OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_internal_activity_selection_16_1_9CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the raw Results array, so the handler sees the same
                ' Boolean that the blocking call would return.
                RaiseEvent fensavo_create_internal_activity_selection_16_1_9Completed(Me, New fensavo_create_internal_activity_selection_16_1_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' File-rename operation. It takes only the company pair and two file names, and it returns
        ''' a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_rename_internal_activity_file", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_rename_internal_activity_file(ByVal company_id As String, ByVal company_key As String, ByVal old_file_name As String, ByVal new_file_name As String) As Boolean
            ' Both names are Strings, so swapping old_file_name and new_file_name in this
            ' four-element array would still compile and would send the rename request reversed.
            Dim results() As Object = Me.Invoke("fensavo_rename_internal_activity_file", New Object() {company_id, company_key, old_file_name, new_file_name})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_rename_internal_activity_file(ByVal company_id As String, ByVal company_key As String, ByVal old_file_name As String, ByVal new_file_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState follow the four request values and are not sent to the
            ' server.
            Return Me.BeginInvoke("fensavo_rename_internal_activity_file", New Object() {company_id, company_key, old_file_name, new_file_name}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_rename_internal_activity_file(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Gives False when the response has no value, the same as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_rename_internal_activity_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_file_name As String, ByVal new_file_name As String)
            Me.fensavo_rename_internal_activity_fileAsync(company_id, company_key, old_file_name, new_file_name, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_rename_internal_activity_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_file_name As String, ByVal new_file_name As String, ByVal userState As Object)
            If (Me.fensavo_rename_internal_activity_fileOperationCompleted Is Nothing) Then
                Me.fensavo_rename_internal_activity_fileOperationCompleted = AddressOf Me.Onfensavo_rename_internal_activity_fileOperationCompleted
            End If
            ' Completion is posted through the context captured here, so the handler runs where
            ' the call was started when a synchronization context exists.
            Me.InvokeAsync("fensavo_rename_internal_activity_file", New Object() {company_id, company_key, old_file_name, new_file_name}, Me.fensavo_rename_internal_activity_fileOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_rename_internal_activity_fileOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_rename_internal_activity_fileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds any SoapException or WebException from the rename request.
                RaiseEvent fensavo_rename_internal_activity_fileCompleted(Me, New fensavo_rename_internal_activity_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the assembly OPC items for one machine and returns them as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_assembly_opc_items", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assembly_opc_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three string values, with machine_id last. An empty or unknown machine_id is passed
            ' through as is, because this method does no checking.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_opc_items", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_assembly_opc_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_assembly_opc_items", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_assembly_opc_items(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result of the asynchronous form is a DataSet too, or Nothing when the reply has
            ' no content.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_assembly_opc_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_assembly_opc_itemsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_assembly_opc_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_assembly_opc_itemsOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_opc_itemsOperationCompleted = AddressOf Me.Onfensavo_get_assembly_opc_itemsOperationCompleted
            End If
            ' Uses the same three-value array as the blocking call, so all forms send identical
            ' requests.
            Me.InvokeAsync("fensavo_get_assembly_opc_items", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_assembly_opc_itemsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_assembly_opc_itemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_assembly_opc_itemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_assembly_opc_itemsCompleted(Me, New fensavo_get_assembly_opc_itemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an Integer record_no instead of a machine string, and returns a DataSet rather
        ''' than a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_remove_assembly_instructor_opc_item", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_assembly_instructor_opc_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is serialized as an xsd int element, so 42 is sent as the digits 42. A
            ' value beyond Integer range cannot reach here, because the parameter type rejects it.
            Dim results() As Object = Me.Invoke("fensavo_remove_assembly_instructor_opc_item", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_remove_assembly_instructor_opc_item(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_remove_assembly_instructor_opc_item", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_remove_assembly_instructor_opc_item(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is cast to DataSet like the other read operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_remove_assembly_instructor_opc_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_remove_assembly_instructor_opc_itemAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_remove_assembly_instructor_opc_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_remove_assembly_instructor_opc_itemOperationCompleted Is Nothing) Then
                Me.fensavo_remove_assembly_instructor_opc_itemOperationCompleted = AddressOf Me.Onfensavo_remove_assembly_instructor_opc_itemOperationCompleted
            End If
            ' Sends the same three-value array as the blocking removal, and the captured context
            ' receives the completion.
            Me.InvokeAsync("fensavo_remove_assembly_instructor_opc_item", New Object() {company_id, company_key, record_no}, Me.fensavo_remove_assembly_instructor_opc_itemOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_remove_assembly_instructor_opc_itemOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_remove_assembly_instructor_opc_itemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_remove_assembly_instructor_opc_itemCompleted(Me, New fensavo_remove_assembly_instructor_opc_itemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet as a parameter and gets a DataSet back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_assembly_opc_items", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_assembly_opc_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal instructions As System.Data.DataSet) As System.Data.DataSet
            ' instructions is serialized into the request XML together with the three strings. The
            ' returned DataSet is a new object built from the response, so the instructions object
            ' passed in is not updated by this call.
            Dim results() As Object = Me.Invoke("fensavo_update_assembly_opc_items", New Object() {company_id, company_key, machine_id, instructions})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_assembly_opc_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal instructions As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The instructions DataSet is read when the request is serialized, so changing it
            ' while the call is in flight risks sending inconsistent data.
            Return Me.BeginInvoke("fensavo_update_assembly_opc_items", New Object() {company_id, company_key, machine_id, instructions}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_assembly_opc_items(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_assembly_opc_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal instructions As System.Data.DataSet)
            Me.fensavo_update_assembly_opc_itemsAsync(company_id, company_key, machine_id, instructions, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_assembly_opc_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal instructions As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_assembly_opc_itemsOperationCompleted Is Nothing) Then
                Me.fensavo_update_assembly_opc_itemsOperationCompleted = AddressOf Me.Onfensavo_update_assembly_opc_itemsOperationCompleted
            End If
            ' Holds a reference to instructions until serialization, with the same ordering rules
            ' as the blocking call.
            Me.InvokeAsync("fensavo_update_assembly_opc_items", New Object() {company_id, company_key, machine_id, instructions}, Me.fensavo_update_assembly_opc_itemsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_assembly_opc_itemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_assembly_opc_itemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the server's DataSet in Results, separate from the one that was
                ' sent.
                RaiseEvent fensavo_update_assembly_opc_itemsCompleted(Me, New fensavo_update_assembly_opc_itemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the company pair, and no machine filter is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_assembly_assigned_parts_machine", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assembly_assigned_parts_machine(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has two elements, so the Wrapped request holds just two child elements.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_assigned_parts_machine", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_assembly_assigned_parts_machine(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_assembly_assigned_parts_machine", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_assembly_assigned_parts_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_assembly_assigned_parts_machineAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_assembly_assigned_parts_machineAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_assembly_assigned_parts_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_assembly_assigned_parts_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_assigned_parts_machineOperationCompleted = AddressOf Me.Onfensavo_get_assembly_assigned_parts_machineOperationCompleted
            End If
            ' The two-value request plus userState. Overlapping calls with distinct states are
            ' allowed.
            Me.InvokeAsync("fensavo_get_assembly_assigned_parts_machine", New Object() {company_id, company_key}, Me.fensavo_get_assembly_assigned_parts_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_assembly_assigned_parts_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_assembly_assigned_parts_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_assembly_assigned_parts_machineCompleted(Me, New fensavo_get_assembly_assigned_parts_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_assembly_assigned_parts", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Shares its shape with the OPC removal: an Integer record_no and a DataSet reply.
            Dim results() As Object = Me.Invoke("fensavo_delete_assembly_assigned_parts", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_delete_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_assembly_assigned_parts", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_assembly_assigned_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_delete_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_assembly_assigned_partsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_assembly_assigned_partsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_assembly_assigned_partsOperationCompleted = AddressOf Me.Onfensavo_delete_assembly_assigned_partsOperationCompleted
            End If
            ' The record number passes to the server unchanged, and 0 or a negative value is sent
            ' as is.
            Me.InvokeAsync("fensavo_delete_assembly_assigned_parts", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_assembly_assigned_partsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_assembly_assigned_partsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_assembly_assigned_partsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_assembly_assigned_partsCompleted(Me, New fensavo_delete_assembly_assigned_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates an assigned-part record from a part number, a machine and an Integer
        ''' copy_from_record_no.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_assembly_assigned_parts", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String, ByVal assembly_part_no As String, ByVal machine_id As String, ByVal copy_from_record_no As Integer) As System.Data.DataSet
            ' Five values in declared order, two strings then an Integer last. The Integer is
            ' serialized as an int element, so any whole number, including 0, is sent as given.
            Dim results() As Object = Me.Invoke("fensavo_create_assembly_assigned_parts", New Object() {company_id, company_key, assembly_part_no, machine_id, copy_from_record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_create_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String, ByVal assembly_part_no As String, ByVal machine_id As String, ByVal copy_from_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_assembly_assigned_parts", New Object() {company_id, company_key, assembly_part_no, machine_id, copy_from_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_assembly_assigned_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns whatever DataSet the server sent, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_create_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal assembly_part_no As String, ByVal machine_id As String, ByVal copy_from_record_no As Integer)
            Me.fensavo_create_assembly_assigned_partsAsync(company_id, company_key, assembly_part_no, machine_id, copy_from_record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal assembly_part_no As String, ByVal machine_id As String, ByVal copy_from_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_create_assembly_assigned_partsOperationCompleted Is Nothing) Then
                Me.fensavo_create_assembly_assigned_partsOperationCompleted = AddressOf Me.Onfensavo_create_assembly_assigned_partsOperationCompleted
            End If
            ' The same five-value array as the blocking call, with the callback field filled once
            ' beforehand.
            Me.InvokeAsync("fensavo_create_assembly_assigned_parts", New Object() {company_id, company_key, assembly_part_no, machine_id, copy_from_record_no}, Me.fensavo_create_assembly_assigned_partsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_assembly_assigned_partsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_assembly_assigned_partsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome with its original UserState, so a caller can match it to
                ' the request.
                RaiseEvent fensavo_create_assembly_assigned_partsCompleted(Me, New fensavo_create_assembly_assigned_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the assigned parts for one machine_id and has only this blocking form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_assigned_part_per_machine", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assigned_part_per_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Blocks the calling thread for up to the proxy's Timeout, so a UI caller would freeze
            ' while it waits.
            Dim results() As Object = Me.Invoke("fensavo_get_assigned_part_per_machine", New Object() {company_id, company_key, machine_id})
            ' The reply's first element is cast to DataSet. A non-DataSet reply would make the
            ' cast throw InvalidCastException, while a missing value yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
