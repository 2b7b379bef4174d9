' Client-side SOAP proxy methods for an admin service that lists, saves and deletes machine lines,
' reads machine lists, special function states and conditions, and reads, creates, updates and
' deletes automatic stop reasons, with a company_id and company_key pair sent first in every
' request. Most operations can be called in three ways: a blocking call, a Begin/End pair, and
' Async overloads that report back through an event. All three forms pass the same operation name
' string and the same ordered argument array to the base class's Invoke, BeginInvoke or
' InvokeAsync, and each cast takes the first element of the returned object array as the typed
' result. In the event route, an Async overload stores a completion delegate in a per-operation
' field on first use, the base class calls the matching On...OperationCompleted handler when the
' call ends, and that handler raises the operation's event only if something subscribed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the event-based fensavo_get_process_value_module_settings call. The
    ''' base class passes the outcome as an InvokeCompletedEventArgs typed as Object, so it is cast
    ''' before use.
    ''' </summary>
    Private Sub Onfensavo_get_process_value_module_settingsOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the finished call is dropped here, including any error it
        ' carried, so a caller that uses the Async overload without subscribing never sees a
        ' failure.
        If (Not (Me.fensavo_get_process_value_module_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. UserState is
            ' the object the caller gave to the Async overload, which lets one handler tell
            ' overlapping requests apart.
            RaiseEvent fensavo_get_process_value_module_settingsCompleted(Me, New fensavo_get_process_value_module_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute fixes the SOAPAction header and the request and response namespaces. With the
    ''' Wrapped style the body is one element named after the operation, and its children are named
    ''' after the VB parameters, so renaming a parameter changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_machine_lines_list", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_lines_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata through the name string, so the string must
        ' match the method name exactly, and the array must follow the parameter order. A SOAP
        ' fault or transport error is thrown from this line rather than returned.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_lines_list", New Object() {company_id, company_key})
        ' results(0) holds the deserialized return element. If it is Nothing, the cast to DataSet
        ' keeps it Nothing, so callers should check before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking and returns at once. The callback fires when the
    ''' reply arrives, and the returned IAsyncResult must then be given to
    ''' Endfensavo_get_machine_lines_list to get the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_machine_lines_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_lines_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits for the call started by the Begin method and rethrows any error raised
    ''' during it. Pass only the IAsyncResult from Beginfensavo_get_machine_lines_list, because the
    ''' first reply element is cast to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_machine_lines_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_lines_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Delegates with userState Nothing, so the result arrives only through
        ' fensavo_get_machine_lines_listCompleted, with no caller object to match it by.
        Me.fensavo_get_machine_lines_listAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_machine_lines_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on the first Async call and kept in the field, so later requests
        ' reuse the same callback.
        If (Me.fensavo_get_machine_lines_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_lines_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_lines_listOperationCompleted
        End If
        ' InvokeAsync returns immediately. Later the base class calls the stored delegate on the
        ' synchronization context captured at this point, such as a forms UI thread, so handlers
        ' of the Completed event run there.
        Me.InvokeAsync("fensavo_get_machine_lines_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_lines_listOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each fensavo_get_machine_lines_list request that ends, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_machine_lines_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_lines_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_lines_listCompleted(Me, New fensavo_get_machine_lines_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding as the other operations. Only the SOAPAction and the wrapper element name
    ''' change, and both follow the operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_delete_machine_line", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machine_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' record_no is sent as an integer element. The reply to this delete is a DataSet, unlike
        ' the Boolean reply of fensavo_delete_automatic_stopreasons, so callers of the two deletes
        ' must read their results differently.
        Dim results() As Object = Me.Invoke("fensavo_delete_machine_line", New Object() {company_id, company_key, record_no})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' record_no is boxed into the argument array here. Because it is an Integer it can never be
    ''' Nothing, so the request always carries a number for it.
    ''' </summary>
    Public Function Beginfensavo_delete_machine_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_machine_line", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet reply of the delete started by Beginfensavo_delete_machine_line. A
    ''' failure of that call is thrown here, not inside the callback passed to Begin.
    ''' </summary>
    Public Function Endfensavo_delete_machine_line(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_delete_machine_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with userState Nothing.
        Me.fensavo_delete_machine_lineAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_machine_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Each operation keeps its own delegate field and event, so a handler on
        ' fensavo_delete_machine_lineCompleted is never called for replies from
        ' fensavo_delete_automatic_stopreasons.
        If (Me.fensavo_delete_machine_lineOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machine_lineOperationCompleted = AddressOf Me.Onfensavo_delete_machine_lineOperationCompleted
        End If
        ' The three-element array matches the blocking call exactly, so the async and blocking
        ' forms of this delete send identical requests.
        Me.InvokeAsync("fensavo_delete_machine_line", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_lineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_machine_lineOperationCompleted(ByVal arg As Object)
        ' Unlike the synchronous form, failures here are not thrown; they reach subscribers only
        ' as the Error value of the event arguments.
        If (Not (Me.fensavo_delete_machine_lineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_machine_lineCompleted(Me, New fensavo_delete_machine_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The save request carries two integer-free strings, then record_no, then the line's id and
    ''' description, in that order on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_save_machine_line", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_machine_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal line_id As String, ByVal line_description As String) As Boolean
        ' For example, fensavo_save_machine_line("C1", "K1", 7, "L7", "Packing") builds the
        ' five-element array {"C1", "K1", 7, "L7", "Packing"}, and the serializer emits one child
        ' element per entry, in that sequence.
        Dim results() As Object = Me.Invoke("fensavo_save_machine_line", New Object() {company_id, company_key, record_no, line_id, line_description})
        ' With Option Strict Off this CType is a runtime conversion from Object. A Nothing first
        ' element converts to False, so a missing value reads the same as an explicit False from
        ' the service.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin form of the save. The five operation arguments come first, then the callback and
    ''' asyncState, which the base class uses and does not send.
    ''' </summary>
    Public Function Beginfensavo_save_machine_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal line_id As String, ByVal line_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_machine_line", New Object() {company_id, company_key, record_no, line_id, line_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Converts the reply to Boolean in the same way as the blocking call, so False here may mean a
    ''' rejected save or an empty reply value.
    ''' </summary>
    Public Function Endfensavo_save_machine_line(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_save_machine_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal line_id As String, ByVal line_description As String)
        ' Forwards to the userState overload with Nothing, so completion can only be identified by
        ' the event itself.
        Me.fensavo_save_machine_lineAsync(company_id, company_key, record_no, line_id, line_description, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_machine_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal line_id As String, ByVal line_description As String, ByVal userState As Object)
        ' Lazy creation means the first Async save pays for building the delegate, and every later
        ' save reuses it.
        If (Me.fensavo_save_machine_lineOperationCompleted Is Nothing) Then
            Me.fensavo_save_machine_lineOperationCompleted = AddressOf Me.Onfensavo_save_machine_lineOperationCompleted
        End If
        ' The same five-element argument array as the blocking save is sent on a background
        ' request, and the outcome is delivered to Onfensavo_save_machine_lineOperationCompleted.
        Me.InvokeAsync("fensavo_save_machine_line", New Object() {company_id, company_key, record_no, line_id, line_description}, Me.fensavo_save_machine_lineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_machine_lineOperationCompleted(ByVal arg As Object)
        ' The event args are only created when a handler exists, so an unsubscribed save finishes
        ' without any object being built for its result.
        If (Not (Me.fensavo_save_machine_lineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_machine_lineCompleted(Me, New fensavo_save_machine_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The operation name, suffix included, appears in the SOAPAction of this attribute and in
    ''' every Invoke string below. All of them must change together, or the action header and the
    ''' wrapper element will name different operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_machine_list_3_0_1", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_list_3_0_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Three strings are sent, in parameter order: company_id, company_key and machine_id.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form sends the same three strings, and callback and asyncState stay on the client.
    ''' </summary>
    Public Function Beginfensavo_get_machine_list_3_0_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Gives back the DataSet of the machine list call started by
    ''' Beginfensavo_get_machine_list_3_0_1, and rethrows any fault from that call.
    ''' </summary>
    Public Function Endfensavo_get_machine_list_3_0_1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_list_3_0_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_machine_list_3_0_1Async(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_machine_list_3_0_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is kept in this operation's own field, separate from the other operations'
        ' fields, so each completion goes to its own handler.
        If (Me.fensavo_get_machine_list_3_0_1OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_list_3_0_1OperationCompleted = AddressOf Me.Onfensavo_get_machine_list_3_0_1OperationCompleted
        End If
        ' InvokeAsync sends the same three-string array as the blocking call and routes the
        ' outcome to the handler stored above.
        Me.InvokeAsync("fensavo_get_machine_list_3_0_1", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_list_3_0_1OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_machine_list_3_0_1OperationCompleted(ByVal arg As Object)
        ' The handler raises fensavo_get_machine_list_3_0_1Completed only when at least one
        ' subscriber is attached.
        If (Not (Me.fensavo_get_machine_list_3_0_1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_list_3_0_1Completed(Me, New fensavo_get_machine_list_3_0_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' special_function is sent as an integer element next to the machine_id string. The client
    ''' passes the number through without checking it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_special_function_state", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_special_function_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer) As Boolean
        ' The four arguments go out in this order: company pair, machine_id, then
        ' special_function. Swapping the last two would put a number where the serializer expects
        ' a string.
        Dim results() As Object = Me.Invoke("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function})
        ' The Boolean reply is converted at run time from Object. A Nothing element becomes False,
        ' which callers cannot tell apart from a reported False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' The Begin form carries the same four arguments. Whoever holds the returned IAsyncResult must
    ''' call the matching End method to get the Boolean.
    ''' </summary>
    Public Function Beginfensavo_get_special_function_state(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the special function call completes, then converts its first reply element to
    ''' Boolean.
    ''' </summary>
    Public Function Endfensavo_get_special_function_state(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_get_special_function_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer)
        ' Forwards with userState Nothing.
        Me.fensavo_get_special_function_stateAsync(company_id, company_key, machine_id, special_function, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_special_function_stateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance, on the first Async call of
        ' this operation.
        If (Me.fensavo_get_special_function_stateOperationCompleted Is Nothing) Then
            Me.fensavo_get_special_function_stateOperationCompleted = AddressOf Me.Onfensavo_get_special_function_stateOperationCompleted
        End If
        ' The four-element array matches the blocking call, so both forms send identical requests.
        Me.InvokeAsync("fensavo_get_special_function_state", New Object() {company_id, company_key, machine_id, special_function}, Me.fensavo_get_special_function_stateOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_special_function_stateOperationCompleted(ByVal arg As Object)
        ' A failed or cancelled state query produces an event only if someone subscribed.
        ' Otherwise its error is discarded here.
        If (Not (Me.fensavo_get_special_function_stateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_special_function_stateCompleted(Me, New fensavo_get_special_function_stateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The name string carries its numeric suffix unchanged, and the attribute, the Invoke strings
    ''' and the method names must all keep it identical.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_automatic_stopreasons_16_1_97", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_automatic_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the company pair is sent, so nothing in the request narrows the reply to a machine
        ' or a single record.
        Dim results() As Object = Me.Invoke("fensavo_get_automatic_stopreasons_16_1_97", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form sends the same two strings. callback and asyncState are used only on the
    ''' client side.
    ''' </summary>
    Public Function Beginfensavo_get_automatic_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_automatic_stopreasons_16_1_97", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet from the call started by the Begin method, or rethrows its failure.
    ''' </summary>
    Public Function Endfensavo_get_automatic_stopreasons_16_1_97(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_automatic_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_automatic_stopreasons_16_1_97Async(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_automatic_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created once and reused for every later Async request of this operation.
        If (Me.fensavo_get_automatic_stopreasons_16_1_97OperationCompleted Is Nothing) Then
            Me.fensavo_get_automatic_stopreasons_16_1_97OperationCompleted = AddressOf Me.Onfensavo_get_automatic_stopreasons_16_1_97OperationCompleted
        End If
        ' The two-string request is sent in the background, and completion is posted to
        ' Onfensavo_get_automatic_stopreasons_16_1_97OperationCompleted.
        Me.InvokeAsync("fensavo_get_automatic_stopreasons_16_1_97", New Object() {company_id, company_key}, Me.fensavo_get_automatic_stopreasons_16_1_97OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_automatic_stopreasons_16_1_97OperationCompleted(ByVal arg As Object)
        ' Raises the Completed event only when a handler exists, passing Results, Error, Cancelled
        ' and UserState on unchanged.
        If (Not (Me.fensavo_get_automatic_stopreasons_16_1_97CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_automatic_stopreasons_16_1_97Completed(Me, New fensavo_get_automatic_stopreasons_16_1_97CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Reads a condition by record number and returns the service's DataSet unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_condition", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_condition(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' record_no follows the company pair as an integer element, so the array order is
        ' company_id, company_key, record_no.
        Dim results() As Object = Me.Invoke("fensavo_get_condition", New Object() {company_id, company_key, record_no})
        ' A Nothing reply stays Nothing after the DataSet cast, so no empty DataSet is made on the
        ' client.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin form with the same three arguments. End must receive the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_condition(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_condition", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the condition call and rethrows its error, if any, before casting the first reply
    ''' element.
    ''' </summary>
    Public Function Endfensavo_get_condition(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_conditionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with userState Nothing.
        Me.fensavo_get_conditionAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_conditionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Created on first use and kept for later requests.
        If (Me.fensavo_get_conditionOperationCompleted Is Nothing) Then
            Me.fensavo_get_conditionOperationCompleted = AddressOf Me.Onfensavo_get_conditionOperationCompleted
        End If
        ' Sends the three-element array in the background and routes completion through the stored
        ' delegate.
        Me.InvokeAsync("fensavo_get_condition", New Object() {company_id, company_key, record_no}, Me.fensavo_get_conditionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_conditionOperationCompleted(ByVal arg As Object)
        ' The condition result reaches code only through fensavo_get_conditionCompleted. Without a
        ' subscriber it is discarded.
        If (Not (Me.fensavo_get_conditionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_conditionCompleted(Me, New fensavo_get_conditionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Deletes an automatic stop reason by record number, and the reply converts to Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_delete_automatic_stopreasons", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_automatic_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_delete_automatic_stopreasons", New Object() {company_id, company_key, record_no})
        ' The Boolean comes from a runtime conversion of Object. A Nothing reply element becomes
        ' False, so a missing value looks like a refused delete.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Same three arguments as the blocking delete, followed by the callback and asyncState that
    ''' remain on the client.
    ''' </summary>
    Public Function Beginfensavo_delete_automatic_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_automatic_stopreasons", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the delete started by the Begin method and converts its first reply element to
    ''' Boolean, rethrowing any fault first.
    ''' </summary>
    Public Function Endfensavo_delete_automatic_stopreasons(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_delete_automatic_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with userState Nothing.
        Me.fensavo_delete_automatic_stopreasonsAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_automatic_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Each delete keeps its own delegate and event, so this handler never sees machine line
        ' deletes.
        If (Me.fensavo_delete_automatic_stopreasonsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_automatic_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_delete_automatic_stopreasonsOperationCompleted
        End If
        ' Sends the delete in the background with the same three-element array as the blocking
        ' form.
        Me.InvokeAsync("fensavo_delete_automatic_stopreasons", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_automatic_stopreasonsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_automatic_stopreasonsOperationCompleted(ByVal arg As Object)
        ' Raises fensavo_delete_automatic_stopreasonsCompleted only if a handler is attached.
        If (Not (Me.fensavo_delete_automatic_stopreasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_automatic_stopreasonsCompleted(Me, New fensavo_delete_automatic_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' set_stopreason, verify_from_time, verify_to_time and rule_applied travel as plain strings,
    ''' so their format is whatever the caller builds. The client does not parse or check them
    ''' before sending.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_create_auto_stopreasons_16_1_97", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_auto_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal dsMultiselect As System.Data.DataSet) As Boolean
        ' dsMultiselect is the last of seven arguments and is serialized into the request body as
        ' a DataSet element. Changing the order of the seven array entries would misalign every
        ' element after the change.
        Dim results() As Object = Me.Invoke("fensavo_create_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, dsMultiselect})
        ' The result is converted to Boolean at run time, and a Nothing element gives False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' The Begin form puts the same seven operation arguments ahead of callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_create_auto_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal dsMultiselect As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, dsMultiselect}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the create to finish, rethrows its failure if any, and returns the Boolean reply.
    ''' </summary>
    Public Function Endfensavo_create_auto_stopreasons_16_1_97(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_create_auto_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal dsMultiselect As System.Data.DataSet)
        ' Forwards with userState Nothing.
        Me.fensavo_create_auto_stopreasons_16_1_97Async(company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, dsMultiselect, Nothing)
    End Sub

    Public Overloads Sub fensavo_create_auto_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal dsMultiselect As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is created on the first Async create and reused after that.
        If (Me.fensavo_create_auto_stopreasons_16_1_97OperationCompleted Is Nothing) Then
            Me.fensavo_create_auto_stopreasons_16_1_97OperationCompleted = AddressOf Me.Onfensavo_create_auto_stopreasons_16_1_97OperationCompleted
        End If
        ' Sends the same seven-element array as the blocking call, with the DataSet included, on a
        ' background request.
        Me.InvokeAsync("fensavo_create_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, dsMultiselect}, Me.fensavo_create_auto_stopreasons_16_1_97OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_create_auto_stopreasons_16_1_97OperationCompleted(ByVal arg As Object)
        ' The create result reaches callers only through this event, and only when someone
        ' subscribed.
        If (Not (Me.fensavo_create_auto_stopreasons_16_1_97CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_auto_stopreasons_16_1_97Completed(Me, New fensavo_create_auto_stopreasons_16_1_97CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' type is a string sent before the DataSet of condition lines, and the reply is an integer
    ''' rather than a Boolean or DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_create_conditions", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_conditions(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal dsCondition_line As System.Data.DataSet) As Integer
        ' The four arguments go out in order: company pair, type, then dsCondition_line as a
        ' serialized DataSet.
        Dim results() As Object = Me.Invoke("fensavo_create_conditions", New Object() {company_id, company_key, type, dsCondition_line})
        ' Runtime conversion from Object: a reply element holding 12 returns 12, and a Nothing
        ' element returns 0, so 0 cannot be told apart from an empty reply.
        Return CType(results(0),Integer)
    End Function

    ''' <summary>
    ''' The Begin form sends the same four arguments, and End must receive the returned IAsyncResult
    ''' to get the Integer.
    ''' </summary>
    Public Function Beginfensavo_create_conditions(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal dsCondition_line As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_conditions", New Object() {company_id, company_key, type, dsCondition_line}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the create call, rethrows its error if any, and converts the first reply element
    ''' to Integer the same way as the blocking form.
    ''' </summary>
    Public Function Endfensavo_create_conditions(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function

    Public Overloads Sub fensavo_create_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal dsCondition_line As System.Data.DataSet)
        ' Forwards with userState Nothing.
        Me.fensavo_create_conditionsAsync(company_id, company_key, type, dsCondition_line, Nothing)
    End Sub

    Public Overloads Sub fensavo_create_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal dsCondition_line As System.Data.DataSet, ByVal userState As Object)
        ' Created once and reused for every later Async request of this operation.
        If (Me.fensavo_create_conditionsOperationCompleted Is Nothing) Then
            Me.fensavo_create_conditionsOperationCompleted = AddressOf Me.Onfensavo_create_conditionsOperationCompleted
        End If
        ' Sends the four-element array in the background, and completion goes to
        ' Onfensavo_create_conditionsOperationCompleted.
        Me.InvokeAsync("fensavo_create_conditions", New Object() {company_id, company_key, type, dsCondition_line}, Me.fensavo_create_conditionsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_create_conditionsOperationCompleted(ByVal arg As Object)
        ' The Integer reply is delivered only through fensavo_create_conditionsCompleted, and only
        ' when a handler is attached.
        If (Not (Me.fensavo_create_conditionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_conditionsCompleted(Me, New fensavo_create_conditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Shares the create operation's first six arguments and adds record_no and multi_select_link
    ''' as integers between rule_applied and dsMultiselect.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_auto_stopreasons_16_1_97", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_auto_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal multi_select_link As Integer, ByVal dsMultiselect As System.Data.DataSet) As Boolean
        ' The nine-element array must keep this order: company pair, the four strings, record_no,
        ' multi_select_link, then the DataSet. Moving the two integers would send them under the
        ' wrong child elements.
        Dim results() As Object = Me.Invoke("fensavo_update_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, record_no, multi_select_link, dsMultiselect})
        ' Converted to Boolean at run time, with a Nothing reply element read as False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' The Begin form with the same nine operation arguments, followed by callback and asyncState,
    ''' which stay on the client.
    ''' </summary>
    Public Function Beginfensavo_update_auto_stopreasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal multi_select_link As Integer, ByVal dsMultiselect As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, record_no, multi_select_link, dsMultiselect}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the update started by the Begin method and returns its first reply element as
    ''' Boolean, rethrowing any error from the call.
    ''' </summary>
    Public Function Endfensavo_update_auto_stopreasons_16_1_97(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

End Class
