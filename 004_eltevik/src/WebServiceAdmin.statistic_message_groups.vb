' Client-side SOAP calls that list, create, change and delete statistic groups and message groups
' on a remote admin service, plus a lookup of one message group's users. Most operations are
' offered three ways: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based call through InvokeAsync whose completion handler raises that
' operation's Completed event. Every request sends company_id and company_key first, packed with
' the other arguments into an object array in parameter order. Each event-based operation keeps
' one completion delegate field, created lazily and shared by all its calls on this instance.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Invoke finds this method's SOAP metadata by the name string it is given, so that string must
    ''' match the method name exactly. The attribute then sends a literal, wrapped request: the body
    ''' element is named after the method and holds one child element per parameter, named
    ''' company_id, company_key and record_no. Renaming the method or a parameter therefore changes
    ''' what the server receives. SOAP faults and transport errors come out of Invoke as exceptions,
    ''' not as a False result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_statistic_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' The array must list the values in the same order as the method's parameters, because
        ' Invoke maps them by position onto the parameter metadata. For example, company_id "A",
        ' company_key "K" and record_no 7 go out as three elements in exactly that order.
        Dim results() As Object = Me.Invoke("fensavo_delete_statistic_group", New Object() {company_id, company_key, record_no})
        ' The response carries the return value alone at index 0. CType unboxes it to Boolean, and
        ' a Nothing there would become False under Visual Basic conversion rules.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' This runs the same request as the blocking call but returns at once. Every Begin call must
    ''' be paired with Endfensavo_delete_statistic_group on the returned IAsyncResult, because only
    ''' the End call delivers the result or the failure.
    ''' </summary>
    Public Function Beginfensavo_delete_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs when the response arrives, normally on a thread-pool thread rather
        ' than the caller's thread. asyncState comes back unchanged as the AsyncState of the
        ' returned IAsyncResult, and callback may be Nothing if the caller plans to wait on the
        ' IAsyncResult instead.
        Return Me.BeginInvoke("fensavo_delete_statistic_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Expects the IAsyncResult returned by Beginfensavo_delete_statistic_group on this same
    ''' instance. If the request has not finished yet, this call blocks until it does.
    ''' </summary>
    Public Function Endfensavo_delete_statistic_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows any fault or transport error captured during the call, so a failed
        ' request surfaces here and not inside the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The index-0 unboxing matches the blocking form, so both paths give the same Boolean for
        ' the same reply.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so overlapping calls made through this overload cannot be told
    ''' apart by the UserState of their completion events.
    ''' </summary>
    Public Overloads Sub fensavo_delete_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_statistic_groupAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' This form returns at once and reports only through the
    ''' fensavo_delete_statistic_groupCompleted event. InvokeAsync captures the caller's
    ''' synchronization context, so in a UI application the event is raised on the thread that
    ''' started the call.
    ''' </summary>
    Public Overloads Sub fensavo_delete_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The completion delegate is created on the first call and reused for every later call on
        ' this instance. Each call still carries its own userState and result, so sharing the
        ' delegate does not mix calls.
        If (Me.fensavo_delete_statistic_groupOperationCompleted Is Nothing) Then
            Me.fensavo_delete_statistic_groupOperationCompleted = AddressOf Me.Onfensavo_delete_statistic_groupOperationCompleted
        End If
        ' Arguments are packed in parameter order, as in the blocking form. The request runs in
        ' the background, and Onfensavo_delete_statistic_groupOperationCompleted receives an
        ' InvokeCompletedEventArgs when it ends, fails or is cancelled.
        Me.InvokeAsync("fensavo_delete_statistic_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_statistic_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler handed to InvokeAsync. arg is the InvokeCompletedEventArgs built by the
    ''' base class, which the cast below relies on.
    ''' </summary>
    Private Sub Onfensavo_delete_statistic_groupOperationCompleted(ByVal arg As Object)
        ' fensavo_delete_statistic_groupCompletedEvent is the backing field Visual Basic creates
        ' for the Completed event. While no handler is attached it is Nothing, and the outcome is
        ' dropped without building event arguments.
        If (Not (Me.fensavo_delete_statistic_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into this operation's own
            ' event-args type. A failure arrives here as a non-null Error rather than as a thrown
            ' exception, and Cancelled is set when the call was stopped through CancelAsync with
            ' the same userState.
            RaiseEvent fensavo_delete_statistic_groupCompleted(Me, New fensavo_delete_statistic_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends only code and description besides the company pair. Unlike the update and delete
    ''' operations, the request carries no record_no, so it names no existing record. As with every
    ''' method here, the string passed to Invoke must equal the method name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_statistic_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String) As Boolean
        ' The four values go out in parameter order: company_id, company_key, code, description.
        ' Swapping code and description would not fail, since both are strings, but each value
        ' would travel under the other element name.
        Dim results() As Object = Me.Invoke("fensavo_save_statistic_group", New Object() {company_id, company_key, code, description})
        ' The Boolean is read from index 0 exactly as in the other Boolean operations.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' This is the Begin half of the save call. Endfensavo_save_statistic_group must receive the
    ''' IAsyncResult it returns, since only the End call yields the Boolean or rethrows the error.
    ''' </summary>
    Public Function Beginfensavo_save_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_statistic_group", New Object() {company_id, company_key, code, description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if the save has not finished yet, then unboxes the Boolean at index 0 or rethrows the
    ''' captured failure.
    ''' </summary>
    Public Function Endfensavo_save_statistic_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Delegates to the full overload with a Nothing userState, so completions cannot be matched to
    ''' calls by state.
    ''' </summary>
    Public Overloads Sub fensavo_save_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String)
        Me.fensavo_save_statistic_groupAsync(company_id, company_key, code, description, Nothing)
    End Sub

    ''' <summary>
    ''' Binds Onfensavo_save_statistic_groupOperationCompleted once on first use, then starts the
    ''' background request. The outcome arrives only through fensavo_save_statistic_groupCompleted,
    ''' on the synchronization context captured here.
    ''' </summary>
    Public Overloads Sub fensavo_save_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal userState As Object)
        If (Me.fensavo_save_statistic_groupOperationCompleted Is Nothing) Then
            Me.fensavo_save_statistic_groupOperationCompleted = AddressOf Me.Onfensavo_save_statistic_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_save_statistic_group", New Object() {company_id, company_key, code, description}, Me.fensavo_save_statistic_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Skips building event arguments when no handler listens; otherwise it forwards the base-class
    ''' results, error, cancel flag and user state unchanged.
    ''' </summary>
    Private Sub Onfensavo_save_statistic_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_statistic_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_statistic_groupCompleted(Me, New fensavo_save_statistic_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends record_no last, after code and description. fensavo_update_message_group puts
    ''' record_no third, so code moved between the two update calls must reorder its arguments. The
    ''' parameter names become the child element names of the wrapped request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_statistic_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal record_no As Integer) As Boolean
        ' Example: code "C1", description "Sales" and record_no 12 give the array {company_id,
        ' company_key, "C1", "Sales", 12}. Invoke maps the entries by position, so the Integer
        ' must stay in the fifth slot.
        Dim results() As Object = Me.Invoke("fensavo_update_statistic_group", New Object() {company_id, company_key, code, description, record_no})
        ' Index 0 holds the server's Boolean, unboxed the same way as in the save and delete
        ' calls.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Same five arguments in the same order as the blocking update, followed by the callback and
    ''' the state handed back on the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_update_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_statistic_group", New Object() {company_id, company_key, code, description, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with Beginfensavo_update_statistic_group. Like the other End methods, it rethrows
    ''' any failure of the request.
    ''' </summary>
    Public Function Endfensavo_update_statistic_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal record_no As Integer)
        Me.fensavo_update_statistic_groupAsync(company_id, company_key, code, description, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own lazily created completion delegate, then queues the five-value request in the
    ''' same order as the blocking form.
    ''' </summary>
    Public Overloads Sub fensavo_update_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_update_statistic_groupOperationCompleted Is Nothing) Then
            Me.fensavo_update_statistic_groupOperationCompleted = AddressOf Me.Onfensavo_update_statistic_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_statistic_group", New Object() {company_id, company_key, code, description, record_no}, Me.fensavo_update_statistic_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_update_statistic_groupCompleted only when a handler is attached. Errors are
    ''' reported through the event's Error rather than thrown.
    ''' </summary>
    Private Sub Onfensavo_update_statistic_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_statistic_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_statistic_groupCompleted(Me, New fensavo_update_statistic_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Read operation that sends only the company pair. The result is a DataSet deserialized from
    ''' the response; its tables and columns come from the server's reply, not from this code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_statistic_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistic_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A two-element array; Invoke blocks the calling thread until the whole DataSet has been
        ' received and deserialized.
        Dim results() As Object = Me.Invoke("fensavo_get_statistic_group", New Object() {company_id, company_key})
        ' The cast only changes the static type. If the response holds Nothing, Nothing is
        ' returned, so callers should check before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the statistic group read; the DataSet is obtained later through
    ''' Endfensavo_get_statistic_group.
    ''' </summary>
    Public Function Beginfensavo_get_statistic_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistic_group", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet the same way as the blocking call. If called before the response is in,
    ''' it waits for it.
    ''' </summary>
    Public Function Endfensavo_get_statistic_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_statistic_groupAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet reaches the caller through fensavo_get_statistic_groupCompleted, raised on the
    ''' context captured when this method runs.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistic_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_statistic_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistic_groupOperationCompleted = AddressOf Me.Onfensavo_get_statistic_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_statistic_group", New Object() {company_id, company_key}, Me.fensavo_get_statistic_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the base-class outcome in fensavo_get_statistic_groupCompletedEventArgs only when a
    ''' handler exists.
    ''' </summary>
    Private Sub Onfensavo_get_statistic_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistic_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistic_groupCompleted(Me, New fensavo_get_statistic_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Deletes by record_no alone. Compare fensavo_delete_message_group_20_0_19, which also sends
    ''' group_id and is a different server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_message_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_message_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' Three values in parameter order; record_no is boxed as an Integer and serialized as a
        ' literal int element.
        Dim results() As Object = Me.Invoke("fensavo_delete_message_group", New Object() {company_id, company_key, record_no})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin half of the message group delete; pass its result to Endfensavo_delete_message_group.
    ''' </summary>
    Public Function Beginfensavo_delete_message_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_message_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, rethrows any captured failure, then unboxes the Boolean at index 0.
    ''' </summary>
    Public Function Endfensavo_delete_message_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_delete_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_message_groupAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily binds its own completion handler and starts the three-value request in the
    ''' background.
    ''' </summary>
    Public Overloads Sub fensavo_delete_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_message_groupOperationCompleted Is Nothing) Then
            Me.fensavo_delete_message_groupOperationCompleted = AddressOf Me.Onfensavo_delete_message_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_message_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_message_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the outcome to fensavo_delete_message_groupCompleted when a handler is attached;
    ''' otherwise the outcome is dropped.
    ''' </summary>
    Private Sub Onfensavo_delete_message_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_message_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_message_groupCompleted(Me, New fensavo_delete_message_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This is its own server operation with its own SOAPAction and wrapper element. It also sends
    ''' group_id after record_no, so it cannot stand in for fensavo_delete_message_group or the
    ''' other way round.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_message_group_20_0_19", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_message_group_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String) As Boolean
        ' group_id is the fourth array entry, right after record_no. For record_no 3 and group_id
        ' "G" the array is {company_id, company_key, 3, "G"}.
        Dim results() As Object = Me.Invoke("fensavo_delete_message_group_20_0_19", New Object() {company_id, company_key, record_no, group_id})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Same four values as the blocking form, then the callback and the state.
    ''' </summary>
    Public Function Beginfensavo_delete_message_group_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_message_group_20_0_19", New Object() {company_id, company_key, record_no, group_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with Beginfensavo_delete_message_group_20_0_19; an IAsyncResult from the plain
    ''' delete belongs to a different operation.
    ''' </summary>
    Public Function Endfensavo_delete_message_group_20_0_19(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_message_group_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String)
        Me.fensavo_delete_message_group_20_0_19Async(company_id, company_key, record_no, group_id, Nothing)
    End Sub

    ''' <summary>
    ''' Keeps a completion delegate separate from the plain delete's, so each delete operation
    ''' raises only its own Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_delete_message_group_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal userState As Object)
        If (Me.fensavo_delete_message_group_20_0_19OperationCompleted Is Nothing) Then
            Me.fensavo_delete_message_group_20_0_19OperationCompleted = AddressOf Me.Onfensavo_delete_message_group_20_0_19OperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_message_group_20_0_19", New Object() {company_id, company_key, record_no, group_id}, Me.fensavo_delete_message_group_20_0_19OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_delete_message_group_20_0_19Completed with the base-class results, error,
    ''' cancel flag and state.
    ''' </summary>
    Private Sub Onfensavo_delete_message_group_20_0_19OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_message_group_20_0_19CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_message_group_20_0_19Completed(Me, New fensavo_delete_message_group_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' record_no is third here, before group_id and group_description, unlike the statistic update
    ''' where it comes last. The five parameter names become the child elements of the wrapped
    ''' request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_message_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_message_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String) As Boolean
        ' Example: record_no 4, group_id "G1" and description "Night" give {company_id,
        ' company_key, 4, "G1", "Night"}.
        Dim results() As Object = Me.Invoke("fensavo_update_message_group", New Object() {company_id, company_key, record_no, group_id, group_description})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin half of the message group update; the Boolean comes back only through
    ''' Endfensavo_update_message_group.
    ''' </summary>
    Public Function Beginfensavo_update_message_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_message_group", New Object() {company_id, company_key, record_no, group_id, group_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until done, rethrows any failure, then unboxes the Boolean at index 0.
    ''' </summary>
    Public Function Endfensavo_update_message_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState, so overlapping updates cannot be told apart in the event.
    ''' </summary>
    Public Overloads Sub fensavo_update_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String)
        Me.fensavo_update_message_groupAsync(company_id, company_key, record_no, group_id, group_description, Nothing)
    End Sub

    ''' <summary>
    ''' This has its own delegate and event, separate from fensavo_update_message_group_v23_6_0.
    ''' </summary>
    Public Overloads Sub fensavo_update_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String, ByVal userState As Object)
        ' Created on the first call and reused afterwards. Per-call results stay separate because
        ' each InvokeAsync call carries its own userState and completion arguments.
        If (Me.fensavo_update_message_groupOperationCompleted Is Nothing) Then
            Me.fensavo_update_message_groupOperationCompleted = AddressOf Me.Onfensavo_update_message_groupOperationCompleted
        End If
        ' Five values in the same order as the blocking call. The operation name string selects
        ' the plain update, not the v23_6_0 one.
        Me.InvokeAsync("fensavo_update_message_group", New Object() {company_id, company_key, record_no, group_id, group_description}, Me.fensavo_update_message_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Builds fensavo_update_message_groupCompletedEventArgs only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_message_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_message_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_message_groupCompleted(Me, New fensavo_update_message_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameters and their order are the same as in fensavo_update_message_group, but the
    ''' SOAPAction and wrapper element differ. Choosing one method or the other selects which server
    ''' operation runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_message_group_v23_6_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_message_group_v23_6_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String) As Boolean
        ' Same five values in the same order as fensavo_update_message_group. Only the name string
        ' differs, and it must equal this method's name for Invoke to use this method's
        ' SOAPAction.
        Dim results() As Object = Me.Invoke("fensavo_update_message_group_v23_6_0", New Object() {company_id, company_key, record_no, group_id, group_description})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' The Begin half; its IAsyncResult must go to Endfensavo_update_message_group_v23_6_0.
    ''' </summary>
    Public Function Beginfensavo_update_message_group_v23_6_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_message_group_v23_6_0", New Object() {company_id, company_key, record_no, group_id, group_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, rethrows any captured failure, then returns the Boolean from index 0.
    ''' </summary>
    Public Function Endfensavo_update_message_group_v23_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_message_group_v23_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String)
        Me.fensavo_update_message_group_v23_6_0Async(company_id, company_key, record_no, group_id, group_description, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily binds its own handler, so completions are raised on
    ''' fensavo_update_message_group_v23_6_0Completed, never on the plain update's event.
    ''' </summary>
    Public Overloads Sub fensavo_update_message_group_v23_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal group_id As String, ByVal group_description As String, ByVal userState As Object)
        If (Me.fensavo_update_message_group_v23_6_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_message_group_v23_6_0OperationCompleted = AddressOf Me.Onfensavo_update_message_group_v23_6_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_message_group_v23_6_0", New Object() {company_id, company_key, record_no, group_id, group_description}, Me.fensavo_update_message_group_v23_6_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards results, error, cancel flag and state unchanged when a handler listens.
    ''' </summary>
    Private Sub Onfensavo_update_message_group_v23_6_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_message_group_v23_6_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_message_group_v23_6_0Completed(Me, New fensavo_update_message_group_v23_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' bolPushNotice travels as a boolean element under that exact name. This operation is separate
    ''' from fensavo_save_message_group, which has no such flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_message_group_23_6_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_message_group_23_6_0(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal bolPushNotice As Boolean) As Boolean
        ' bolPushNotice is boxed into the fifth slot. Literal XML serialization writes it as the
        ' schema boolean text true or false.
        Dim results() As Object = Me.Invoke("fensavo_save_message_group_23_6_0", New Object() {company_id, company_key, group_id, group_description, bolPushNotice})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin half of the save with the push flag; the flag is the fifth value, just before the
    ''' callback.
    ''' </summary>
    Public Function Beginfensavo_save_message_group_23_6_0(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal bolPushNotice As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_message_group_23_6_0", New Object() {company_id, company_key, group_id, group_description, bolPushNotice}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the server's Boolean, or rethrows the failure captured during the call.
    ''' </summary>
    Public Function Endfensavo_save_message_group_23_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_message_group_23_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal bolPushNotice As Boolean)
        Me.fensavo_save_message_group_23_6_0Async(company_id, company_key, group_id, group_description, bolPushNotice, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own completion delegate, separate from fensavo_save_message_group's, then queues
    ''' the five-value request.
    ''' </summary>
    Public Overloads Sub fensavo_save_message_group_23_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal bolPushNotice As Boolean, ByVal userState As Object)
        If (Me.fensavo_save_message_group_23_6_0OperationCompleted Is Nothing) Then
            Me.fensavo_save_message_group_23_6_0OperationCompleted = AddressOf Me.Onfensavo_save_message_group_23_6_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_save_message_group_23_6_0", New Object() {company_id, company_key, group_id, group_description, bolPushNotice}, Me.fensavo_save_message_group_23_6_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_save_message_group_23_6_0Completed only if a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_save_message_group_23_6_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_message_group_23_6_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_message_group_23_6_0Completed(Me, New fensavo_save_message_group_23_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation sends no push notice flag; the flag exists only in
    ''' fensavo_save_message_group_23_6_0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_message_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_message_group(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String) As Boolean
        ' Four values in order: company_id, company_key, group_id, group_description. There is no
        ' record_no, unlike the update and delete calls.
        Dim results() As Object = Me.Invoke("fensavo_save_message_group", New Object() {company_id, company_key, group_id, group_description})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin half of the flagless save; the result comes from Endfensavo_save_message_group.
    ''' </summary>
    Public Function Beginfensavo_save_message_group(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_message_group", New Object() {company_id, company_key, group_id, group_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the response is in, rethrows failures, and unboxes index 0.
    ''' </summary>
    Public Function Endfensavo_save_message_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String)
        Me.fensavo_save_message_groupAsync(company_id, company_key, group_id, group_description, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily binds the handler once, then starts the four-value request in the background.
    ''' </summary>
    Public Overloads Sub fensavo_save_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal group_description As String, ByVal userState As Object)
        If (Me.fensavo_save_message_groupOperationCompleted Is Nothing) Then
            Me.fensavo_save_message_groupOperationCompleted = AddressOf Me.Onfensavo_save_message_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_save_message_group", New Object() {company_id, company_key, group_id, group_description}, Me.fensavo_save_message_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Passes the base-class outcome to fensavo_save_message_groupCompleted when a handler exists.
    ''' </summary>
    Private Sub Onfensavo_save_message_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_message_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_message_groupCompleted(Me, New fensavo_save_message_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns the message groups as a DataSet. No group_id is sent, so the only filter in the
    ''' request is the company pair.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_message_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_message_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element array, matching the two parameters by position.
        Dim results() As Object = Me.Invoke("fensavo_get_message_group", New Object() {company_id, company_key})
        ' A Nothing reply passes through as Nothing, so callers should check before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the message group read.
    ''' </summary>
    Public Function Beginfensavo_get_message_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_message_group", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet or rethrows the captured failure; it waits if the response is still
    ''' pending.
    ''' </summary>
    Public Function Endfensavo_get_message_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_message_groupAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_message_groupAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet is delivered through fensavo_get_message_groupCompleted on the context captured
    ''' here.
    ''' </summary>
    Public Overloads Sub fensavo_get_message_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_message_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_message_groupOperationCompleted = AddressOf Me.Onfensavo_get_message_groupOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_message_group", New Object() {company_id, company_key}, Me.fensavo_get_message_groupOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Skips event construction when nobody listens; otherwise it forwards the outcome unchanged.
    ''' </summary>
    Private Sub Onfensavo_get_message_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_message_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_message_groupCompleted(Me, New fensavo_get_message_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds group_id as a third element to the same company pair the other reads send. The reply is
    ''' a DataSet, and the call blocks the calling thread until it arrives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_message_group_users", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As System.Data.DataSet
        ' Three values in parameter order; group_id travels under that exact element name.
        Dim results() As Object = Me.Invoke("fensavo_get_message_group_users", New Object() {company_id, company_key, group_id})
        ' The DataSet at index 0 is cast without copying, and a Nothing reply is returned as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

End Class
