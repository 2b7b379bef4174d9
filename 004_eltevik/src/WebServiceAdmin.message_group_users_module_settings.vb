' Client-side SOAP calls to the admin web service for message-group users and module settings,
' built on the Invoke, BeginInvoke, EndInvoke and InvokeAsync members that SoapHttpClientProtocol
' provides. Operations come in up to three calling styles: a synchronous method marked with
' SoapDocumentMethod, a Begin/End pair, and an ...Async overload pair that later raises a
' ...Completed event. Every call packs its arguments, company_id and company_key first, into an
' Object array whose order must follow the attributed synchronous method. The operation-name
' string is what ties the Begin, End and Async members to that method's SOAP metadata. Each
' operation caches one completion delegate in a field, and later Async calls on the same instance
' reuse it.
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
        ''' Starts the call without blocking and returns the IAsyncResult that must later be passed
        ''' to Endfensavo_get_message_group_users. The callback, when given, runs once the reply has
        ''' arrived, and asyncState comes back unchanged as the result's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The base class finds the SOAP action, namespaces and element names through the proxy
            ' method carrying this exact name, so renaming that method without changing this
            ' string breaks the call. The three values must follow that method's parameter order.
            Return Me.BeginInvoke("fensavo_get_message_group_users", New Object() {company_id, company_key, group_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by the Begin method finishes. A SOAP fault or transport
        ''' error from that call is thrown here, not from the Begin method.
        ''' </summary>
        Public Function Endfensavo_get_message_group_users(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the operation's return value. If the reply has no data set, CType
            ' turns Nothing into Nothing rather than throwing, so callers must check before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as userState, so the Completed event args carry no state
        ''' that could tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
            Me.fensavo_get_message_group_usersAsync(company_id, company_key, group_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so repeated calls on this instance
            ' share one delegate instead of allocating a new one each time.
            If (Me.fensavo_get_message_group_usersOperationCompleted Is Nothing) Then
                Me.fensavo_get_message_group_usersOperationCompleted = AddressOf Me.Onfensavo_get_message_group_usersOperationCompleted
            End If
            ' Returns at once. When the reply arrives, the base class invokes the cached delegate
            ' with an InvokeCompletedEventArgs, routed through the AsyncOperation it created, so
            ' handlers run on the caller's synchronization context when there is one. Overlapping
            ' calls need distinct userState values, which also let CancelAsync target a single
            ' call.
            Me.InvokeAsync("fensavo_get_message_group_users", New Object() {company_id, company_key, group_id}, Me.fensavo_get_message_group_usersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's untyped completion callback into the typed event. arg is the
        ''' InvokeCompletedEventArgs produced by InvokeAsync, which is why the cast below holds.
        ''' </summary>
        Private Sub Onfensavo_get_message_group_usersOperationCompleted(ByVal arg As Object)
            ' fensavo_get_message_group_usersCompletedEvent is the delegate field Visual Basic
            ' generates behind the event. With no subscriber, the reply is dropped without
            ' building args, and any error it carried goes unreported.
            If (Not (Me.fensavo_get_message_group_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the Error, the Cancelled flag and the caller's UserState
                ' are copied into the typed args exactly as the base class supplied them.
                RaiseEvent fensavo_get_message_group_usersCompleted(Me, New fensavo_get_message_group_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with Wrapped parameters: the three arguments travel as child elements
        ''' of one request element named after the operation. The Begin and Async members below
        ''' reach this same metadata through the operation-name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_message_group_users_nogroup", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_message_group_users_nogroup(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As System.Data.DataSet
            ' Sends the same three values as fensavo_get_message_group_users but calls a separate
            ' operation. Which users come back is decided by the service.
            Dim results() As Object = Me.Invoke("fensavo_get_message_group_users_nogroup", New Object() {company_id, company_key, group_id})
            ' As with the grouped query, a reply without a data set becomes Nothing here instead
            ' of raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Any IAsyncResult started here must be completed by
        ''' Endfensavo_get_message_group_users_nogroup. The name string must stay equal to the
        ''' attributed synchronous method above.
        ''' </summary>
        Public Function Beginfensavo_get_message_group_users_nogroup(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_message_group_users_nogroup", New Object() {company_id, company_key, group_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this before the reply has arrived blocks the calling thread until it does.
        ''' Faults from the remote call surface here.
        ''' </summary>
        Public Function Endfensavo_get_message_group_users_nogroup(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no userState. Its completion cannot be told apart from another pending
        ''' nogroup call by state.
        ''' </summary>
        Public Overloads Sub fensavo_get_message_group_users_nogroupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
            Me.fensavo_get_message_group_users_nogroupAsync(company_id, company_key, group_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_message_group_users_nogroupAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
            ' This cached delegate is separate from the grouped query's, so the two operations
            ' raise their own events even when both are in flight.
            If (Me.fensavo_get_message_group_users_nogroupOperationCompleted Is Nothing) Then
                Me.fensavo_get_message_group_users_nogroupOperationCompleted = AddressOf Me.Onfensavo_get_message_group_users_nogroupOperationCompleted
            End If
            ' Sends the same three-element array as the synchronous call, in the same order, so
            ' all three calling styles produce the same request.
            Me.InvokeAsync("fensavo_get_message_group_users_nogroup", New Object() {company_id, company_key, group_id}, Me.fensavo_get_message_group_users_nogroupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_message_group_users_nogroupOperationCompleted(ByVal arg As Object)
            ' Without subscribers to fensavo_get_message_group_users_nogroupCompleted, the
            ' finished call has no visible effect.
            If (Not (Me.fensavo_get_message_group_users_nogroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_message_group_users_nogroupCompleted(Me, New fensavo_get_message_group_users_nogroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a username and two Boolean channel flags for a group. The returned Boolean and any
        ''' thrown exception are the only outcomes the caller sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_message_group_users", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean) As Boolean
            ' Six values, in this order: company_id, company_key, group_id, username, use_email at
            ' index 4, and use_sms at index 5.
            Dim results() As Object = Me.Invoke("fensavo_save_message_group_users", New Object() {company_id, company_key, group_id, username, use_email, use_sms})
            ' CType of Nothing to Boolean gives False, so an empty result reads the same as a
            ' False answer from the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Boolean flags are boxed into the Object array at the same positions as in the
        ''' synchronous call. Swapping use_email and use_sms here would silently swap the channels
        ''' on the server.
        ''' </summary>
        Public Function Beginfensavo_save_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_message_group_users", New Object() {company_id, company_key, group_id, username, use_email, use_sms}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean once the call has finished. A False result is not an
        ''' exception, so callers must test the value themselves.
        ''' </summary>
        Public Function Endfensavo_save_message_group_users(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_save_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean)
            ' Passes Nothing as userState, so the Completed handler cannot match this save to a
            ' particular row when several saves overlap.
            Me.fensavo_save_message_group_usersAsync(company_id, company_key, group_id, username, use_email, use_sms, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation. Later saves on the
            ' same instance reuse it.
            If (Me.fensavo_save_message_group_usersOperationCompleted Is Nothing) Then
                Me.fensavo_save_message_group_usersOperationCompleted = AddressOf Me.Onfensavo_save_message_group_usersOperationCompleted
            End If
            ' Each pending save needs its own userState if several run at once. The base class
            ' uses that state to track and cancel individual calls.
            Me.InvokeAsync("fensavo_save_message_group_users", New Object() {company_id, company_key, group_id, username, use_email, use_sms}, Me.fensavo_save_message_group_usersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_message_group_usersOperationCompleted(ByVal arg As Object)
            ' The save result reaches code only through fensavo_save_message_group_usersCompleted.
            ' Without a handler, success, failure and errors are all discarded.
            If (Not (Me.fensavo_save_message_group_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_message_group_usersCompleted(Me, New fensavo_save_message_group_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same values as fensavo_save_message_group_users plus use_push_notice. The
        ''' older operation has no element for the push flag, so only this one can set it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_message_group_users_24_1_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_message_group_users_24_1_0(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal use_push_notice As Boolean) As Boolean
            ' use_push_notice travels at index 6, after use_sms. Moving it would pair values with
            ' the wrong request elements.
            Dim results() As Object = Me.Invoke("fensavo_save_message_group_users_24_1_0", New Object() {company_id, company_key, group_id, username, use_email, use_sms, use_push_notice})
            ' As with the older save, a missing return value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Carries the same seven values in the same order as the synchronous call, so a request
        ''' started here matches one sent by fensavo_save_message_group_users_24_1_0.
        ''' </summary>
        Public Function Beginfensavo_save_message_group_users_24_1_0(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal use_push_notice As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_message_group_users_24_1_0", New Object() {company_id, company_key, group_id, username, use_email, use_sms, use_push_notice}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes only calls started by Beginfensavo_save_message_group_users_24_1_0 and returns
        ''' the service's Boolean.
        ''' </summary>
        Public Function Endfensavo_save_message_group_users_24_1_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_save_message_group_users_24_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal use_push_notice As Boolean)
            ' Forwards with Nothing as userState.
            Me.fensavo_save_message_group_users_24_1_0Async(company_id, company_key, group_id, username, use_email, use_sms, use_push_notice, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_message_group_users_24_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal use_push_notice As Boolean, ByVal userState As Object)
            ' This operation has its own cached delegate and event, separate from the older save,
            ' so handlers for one never see results of the other.
            If (Me.fensavo_save_message_group_users_24_1_0OperationCompleted Is Nothing) Then
                Me.fensavo_save_message_group_users_24_1_0OperationCompleted = AddressOf Me.Onfensavo_save_message_group_users_24_1_0OperationCompleted
            End If
            ' The push flag is included in the asynchronous request too, so all three calling
            ' styles of this operation send the same seven elements.
            Me.InvokeAsync("fensavo_save_message_group_users_24_1_0", New Object() {company_id, company_key, group_id, username, use_email, use_sms, use_push_notice}, Me.fensavo_save_message_group_users_24_1_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_message_group_users_24_1_0OperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached. The typed args receive the Results
            ' array, the Error, the Cancelled flag and the UserState unchanged.
            If (Not (Me.fensavo_save_message_group_users_24_1_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_message_group_users_24_1_0Completed(Me, New fensavo_save_message_group_users_24_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the row to remove by an Integer record_no rather than by group and username.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_message_group_users", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_delete_message_group_users", New Object() {company_id, company_key, record_no})
            ' A reply without a value reads as False, the same as a refused delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the delete without blocking. Pair the returned IAsyncResult with
        ''' Endfensavo_delete_message_group_users.
        ''' </summary>
        Public Function Beginfensavo_delete_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_message_group_users", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the remote delete and otherwise returns its Boolean.
        ''' </summary>
        Public Function Endfensavo_delete_message_group_users(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_message_group_usersAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping deletes need distinct userState values so their Completed events can be
        ''' matched to the rows they targeted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_message_group_usersOperationCompleted Is Nothing) Then
                Me.fensavo_delete_message_group_usersOperationCompleted = AddressOf Me.Onfensavo_delete_message_group_usersOperationCompleted
            End If
            Me.InvokeAsync("fensavo_delete_message_group_users", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_message_group_usersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_message_group_usersOperationCompleted(ByVal arg As Object)
            ' Skips building event args when fensavo_delete_message_group_usersCompleted has no
            ' subscriber.
            If (Not (Me.fensavo_delete_message_group_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_message_group_usersCompleted(Me, New fensavo_delete_message_group_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a group_id instead of a record number. Which rows the delete covers is decided by
        ''' the service from that id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_message_group_users_all", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_message_group_users_all(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_delete_message_group_users_all", New Object() {company_id, company_key, group_id})
            ' Converts the first result to Boolean. Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the group-wide delete without blocking. Complete it with
        ''' Endfensavo_delete_message_group_users_all.
        ''' </summary>
        Public Function Beginfensavo_delete_message_group_users_all(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_message_group_users_all", New Object() {company_id, company_key, group_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_message_group_users_all(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_message_group_users_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
            Me.fensavo_delete_message_group_users_allAsync(company_id, company_key, group_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_message_group_users_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
            ' The group-wide delete has its own cached completion delegate, distinct from the
            ' single-row delete's.
            If (Me.fensavo_delete_message_group_users_allOperationCompleted Is Nothing) Then
                Me.fensavo_delete_message_group_users_allOperationCompleted = AddressOf Me.Onfensavo_delete_message_group_users_allOperationCompleted
            End If
            ' Same three-element array as the synchronous call: company_id, company_key, group_id.
            Me.InvokeAsync("fensavo_delete_message_group_users_all", New Object() {company_id, company_key, group_id}, Me.fensavo_delete_message_group_users_allOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_message_group_users_allOperationCompleted(ByVal arg As Object)
            ' With no subscriber to fensavo_delete_message_group_users_allCompleted, the outcome
            ' is dropped.
            If (Not (Me.fensavo_delete_message_group_users_allCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_message_group_users_allCompleted(Me, New fensavo_delete_message_group_users_allCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' record_no picks the row to change. Here group_id comes last, after use_sms, whereas the
        ''' save operations put it third, so the two argument lists cannot be reused by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_message_group_users", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal group_id As String) As Boolean
            ' Seven values in signature order: record_no at index 2, username at 3, the two flags
            ' at 4 and 5, and group_id at 6.
            Dim results() As Object = Me.Invoke("fensavo_update_message_group_users", New Object() {company_id, company_key, record_no, username, use_email, use_sms, group_id})
            ' A missing return value converts to False, the same as a refused update.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_message_group_users(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must use the same element order as the synchronous call, with group_id last.
            Return Me.BeginInvoke("fensavo_update_message_group_users", New Object() {company_id, company_key, record_no, username, use_email, use_sms, group_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_message_group_users(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal group_id As String)
            Me.fensavo_update_message_group_usersAsync(company_id, company_key, record_no, username, use_email, use_sms, group_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping updates need distinct userState values so their Completed events can be
        ''' matched to the rows they changed.
        ''' </summary>
        Public Overloads Sub fensavo_update_message_group_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal use_email As Boolean, ByVal use_sms As Boolean, ByVal group_id As String, ByVal userState As Object)
            If (Me.fensavo_update_message_group_usersOperationCompleted Is Nothing) Then
                Me.fensavo_update_message_group_usersOperationCompleted = AddressOf Me.Onfensavo_update_message_group_usersOperationCompleted
            End If
            ' Sends the same seven values in the same order as the synchronous update.
            Me.InvokeAsync("fensavo_update_message_group_users", New Object() {company_id, company_key, record_no, username, use_email, use_sms, group_id}, Me.fensavo_update_message_group_usersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_message_group_usersOperationCompleted(ByVal arg As Object)
            ' Raises fensavo_update_message_group_usersCompleted only when a handler is attached.
            If (Not (Me.fensavo_update_message_group_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_message_group_usersCompleted(Me, New fensavo_update_message_group_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' parameter_name is ByRef: the reply carries a value back for it, and this method
        ''' overwrites the caller's variable with that value once the call returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_process_value_module_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_process_value_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByRef parameter_name As String, ByVal parameter_value As String, ByVal record_no As Integer) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_update_process_value_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value, record_no})
            ' results(1) is the value returned for parameter_name, and results(0) remains the
            ' Boolean return value. If the reply leaves it empty, CType gives Nothing and the
            ' caller's string becomes Nothing.
            parameter_name = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' parameter_name is ByVal here because the returned value exists only after the call has
        ''' ended. It is read back through Endfensavo_update_process_value_module_settings.
        ''' </summary>
        Public Function Beginfensavo_update_process_value_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_process_value_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Splits the results the same way as the synchronous method: index 1 goes into the
        ''' caller's ByRef variable before index 0 is returned as the Boolean.
        ''' </summary>
        Public Function Endfensavo_update_process_value_module_settings(ByVal asyncResult As System.IAsyncResult, ByRef parameter_name As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            parameter_name = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_process_value_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String, ByVal record_no As Integer)
            Me.fensavo_update_process_value_module_settingsAsync(company_id, company_key, machine_id, special_function, parameter_name, parameter_value, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' parameter_name is ByVal, so the value the service returns for it reaches handlers only
        ''' inside the Results array passed to the event args.
        ''' </summary>
        Public Overloads Sub fensavo_update_process_value_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_process_value_module_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_update_process_value_module_settingsOperationCompleted = AddressOf Me.Onfensavo_update_process_value_module_settingsOperationCompleted
            End If
            ' Sends seven values: machine_id at index 2, special_function as a boxed Integer at 3,
            ' then parameter_name, parameter_value and record_no.
            Me.InvokeAsync("fensavo_update_process_value_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value, record_no}, Me.fensavo_update_process_value_module_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_process_value_module_settingsOperationCompleted(ByVal arg As Object)
            ' Without subscribers to fensavo_update_process_value_module_settingsCompleted, both
            ' the Boolean and the returned parameter_name are lost.
            If (Not (Me.fensavo_update_process_value_module_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_process_value_module_settingsCompleted(Me, New fensavo_update_process_value_module_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the update, it has no record_no and returns nothing for parameter_name. The reply
        ''' carries only the Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_module_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String) As Boolean
            ' Six values, with special_function as a boxed Integer at index 3.
            Dim results() As Object = Me.Invoke("fensavo_save_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value})
            ' An empty reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_save_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the save without blocking. Complete it with Endfensavo_save_module_settings.
            Return Me.BeginInvoke("fensavo_save_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_save_module_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_save_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String)
            Me.fensavo_save_module_settingsAsync(company_id, company_key, machine_id, special_function, parameter_name, parameter_value, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal parameter_name As String, ByVal parameter_value As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate for this operation.
            If (Me.fensavo_save_module_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_save_module_settingsOperationCompleted = AddressOf Me.Onfensavo_save_module_settingsOperationCompleted
            End If
            ' Sends the same six values in the same order as the synchronous save.
            Me.InvokeAsync("fensavo_save_module_settings", New Object() {company_id, company_key, machine_id, special_function, parameter_name, parameter_value}, Me.fensavo_save_module_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_module_settingsOperationCompleted(ByVal arg As Object)
            ' Raises fensavo_save_module_settingsCompleted only when a handler is attached.
            If (Not (Me.fensavo_save_module_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_module_settingsCompleted(Me, New fensavo_save_module_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a module setting by its Integer record_no, the same key the update operation
        ''' takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_module_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_delete_module_settings", New Object() {company_id, company_key, record_no})
            ' A missing return value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_delete_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the delete without blocking. Complete it with
            ' Endfensavo_delete_module_settings.
            Return Me.BeginInvoke("fensavo_delete_module_settings", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_module_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_module_settingsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' This cached delegate is separate from the one used to delete message group users,
            ' even though both deletes take the same three values.
            If (Me.fensavo_delete_module_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_module_settingsOperationCompleted = AddressOf Me.Onfensavo_delete_module_settingsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_delete_module_settings", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_module_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_module_settingsOperationCompleted(ByVal arg As Object)
            ' Raises fensavo_delete_module_settingsCompleted only when a handler is attached.
            If (Not (Me.fensavo_delete_module_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_module_settingsCompleted(Me, New fensavo_delete_module_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only company_id and company_key. The request has no machine or group filter, so
        ''' any narrowing of the returned data set is done by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_process_value_module_settings", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_value_module_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_process_value_module_settings", New Object() {company_id, company_key})
            ' A reply without a data set becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_process_value_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element array. Complete the call with
            ' Endfensavo_get_process_value_module_settings.
            Return Me.BeginInvoke("fensavo_get_process_value_module_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_process_value_module_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_process_value_module_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_process_value_module_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_process_value_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_process_value_module_settingsOperationCompleted Is Nothing) Then
                ' Binds the completion callback once per instance and reuses it for every later
                ' read.
                Me.fensavo_get_process_value_module_settingsOperationCompleted = AddressOf Me.Onfensavo_get_process_value_module_settingsOperationCompleted
            End If
            ' Sends the same two values as the synchronous read. The reply arrives through the
            ' cached completion delegate.
            Me.InvokeAsync("fensavo_get_process_value_module_settings", New Object() {company_id, company_key}, Me.fensavo_get_process_value_module_settingsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
