' Client-side SOAP calls to the admin web service for recipes, part lists, performance-deviation
' groups and codes, and deviation-to-machine settings, each offered in three styles: blocking
' through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based ...Async
' method over InvokeAsync. Every style names the operation by the string of its synchronous
' method, and the base class looks up that method's SoapDocumentMethodAttribute for the SOAP
' action, namespaces, literal use and wrapped parameters. Arguments travel as an Object array in
' signature order, and the reply comes back as an Object array whose first element is cast to
' DataSet or String. For the event style, a per-operation callback field is filled on first use
' and handed to the base class. When the call ends, the base class calls it, and it turns
' InvokeCompletedEventArgs into the operation's own completed-event arguments.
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
        ''' Event-based recipe fetch: returns at once and reports through the
        ''' fensavo_get_recipesCompleted event. userState comes back unchanged in the event
        ''' arguments and is the value CancelAsync takes to cancel this particular call.
        ''' </summary>
        Public Overloads Sub fensavo_get_recipesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The callback delegate is created once and kept in the field, so later calls reuse
            ' the same SendOrPostCallback instead of building a new one each time.
            If (Me.fensavo_get_recipesOperationCompleted Is Nothing) Then
                Me.fensavo_get_recipesOperationCompleted = AddressOf Me.Onfensavo_get_recipesOperationCompleted
            End If
            ' The string must equal the name of the synchronous fensavo_get_recipes method,
            ' because the base class finds the operation's metadata by that name. The two array
            ' slots are matched to that method's parameters by position.
            Me.InvokeAsync("fensavo_get_recipes", New Object() {company_id, company_key}, Me.fensavo_get_recipesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync captures the caller's SynchronizationContext, and the base class posts this
        ''' callback through it. Handlers therefore usually run on the thread that started the call,
        ''' such as a forms UI thread.
        ''' </summary>
        Private Sub Onfensavo_get_recipesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, no event arguments are built and the outcome, including any
            ' error, goes nowhere. A caller that needs the reply must attach a handler before
            ' starting the call.
            If (Not (Me.fensavo_get_recipesCompletedEvent) Is Nothing) Then
                ' The base class passes its InvokeCompletedEventArgs as the callback's state
                ' object, which is what makes this cast hold.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the reply array. Error, Cancelled and UserState pass through
                ' unchanged, so a handler can tell a failure or cancellation from a reply and
                ' match the event to the call that caused it.
                RaiseEvent fensavo_get_recipesCompleted(Me, New fensavo_get_recipesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAP action header and the request and response namespaces. With
        ''' Literal use and Wrapped style, the body is one element named after the operation with
        ''' company_id and company_key as child elements. The Begin/End and Async variants below
        ''' have no attribute of their own and depend on this one through the method-name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_part_list_3_0_K", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_list_3_0_K(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. A server fault surfaces here as a
            ' SoapException and a network failure as a WebException, so nothing is returned in
            ' those cases.
            Dim results() As Object = Me.Invoke("fensavo_get_part_list_3_0_K", New Object() {company_id, company_key})
            ' The return value sits at index 0 of the reply array. CType throws
            ' InvalidCastException if the deserialized object is not a DataSet, while a Nothing
            ' reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The IAsyncResult returned here must later be
        ''' passed to Endfensavo_get_part_list_3_0_K. If callback is given, it is invoked when the
        ''' reply is ready and may run on a thread other than the caller's.
        ''' </summary>
        Public Function Beginfensavo_get_part_list_3_0_K(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_list_3_0_K", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the call started by Beginfensavo_get_part_list_3_0_K has not yet finished, this waits
        ''' for it. Any fault or transport error from that call is rethrown here, not in the
        ''' callback.
        ''' </summary>
        Public Function Endfensavo_get_part_list_3_0_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks index 0 the same way as the blocking call, so both paths yield the same
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the completed event carries no value to
        ''' tell this call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_list_3_0_KAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_part_list_3_0_KAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_list_3_0_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This lazy setup is the same as in the other Async methods. Without it, the first
            ' call would hand InvokeAsync a Nothing callback and no completed event would ever be
            ' raised.
            If (Me.fensavo_get_part_list_3_0_KOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_list_3_0_KOperationCompleted = AddressOf Me.Onfensavo_get_part_list_3_0_KOperationCompleted
            End If
            ' The argument array must list the values in the same order as the parameters of the
            ' synchronous fensavo_get_part_list_3_0_K method.
            Me.InvokeAsync("fensavo_get_part_list_3_0_K", New Object() {company_id, company_key}, Me.fensavo_get_part_list_3_0_KOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_list_3_0_KOperationCompleted(ByVal arg As Object)
            ' Skips the conversion when nobody listens for fensavo_get_part_list_3_0_KCompleted.
            If (Not (Me.fensavo_get_part_list_3_0_KCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array. The DataSet is at its
                ' index 0, just as in the blocking and End paths.
                RaiseEvent fensavo_get_part_list_3_0_KCompleted(Me, New fensavo_get_part_list_3_0_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine parameters make up the wrapped request. Integer and Boolean values are written as
        ''' XML int and boolean, so record_no, part_type_record_link, priority and active are always
        ''' sent with a value. An unset Integer goes out as 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_recipes_16_1_36", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_recipes_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal machine_id As String) As String
            ' The order here (company_id, company_key, record_no, recipe_id,
            ' part_type_record_link, part_no, priority, active, machine_id) must match the method
            ' signature, since slots are matched to parameters by position. Swapping two Integer
            ' slots would still serialize, but the server would receive the wrong values.
            Dim results() As Object = Me.Invoke("fensavo_update_recipes_16_1_36", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active, machine_id})
            ' This operation answers with a String rather than a DataSet, and the text is returned
            ' as received, without being parsed.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Takes the same nine values followed by callback and asyncState. The result must be
        ''' passed to Endfensavo_update_recipes_16_1_36 to obtain the reply or its error.
        ''' </summary>
        Public Function Beginfensavo_update_recipes_16_1_36(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_recipes_16_1_36", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the begun call and otherwise returns the server's String from
        ''' index 0.
        ''' </summary>
        Public Function Endfensavo_update_recipes_16_1_36(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_update_recipes_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal machine_id As String)
            ' Forwards all nine values unchanged and passes Nothing as the state.
            Me.fensavo_update_recipes_16_1_36Async(company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_recipes_16_1_36Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal machine_id As String, ByVal userState As Object)
            ' The callback field is created on the first Async call only and then reused for every
            ' later update call on this client instance.
            If (Me.fensavo_update_recipes_16_1_36OperationCompleted Is Nothing) Then
                Me.fensavo_update_recipes_16_1_36OperationCompleted = AddressOf Me.Onfensavo_update_recipes_16_1_36OperationCompleted
            End If
            ' The array built here must match the blocking method's array slot for slot. Adding a
            ' parameter means changing the synchronous method, Begin, both Async overloads and
            ' this array together.
            Me.InvokeAsync("fensavo_update_recipes_16_1_36", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active, machine_id}, Me.fensavo_update_recipes_16_1_36OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_recipes_16_1_36OperationCompleted(ByVal arg As Object)
            ' Without a handler for fensavo_update_recipes_16_1_36Completed, the String reply and
            ' any error are discarded.
            If (Not (Me.fensavo_update_recipes_16_1_36CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply String stays inside Results, and the event-argument type reads it from
                ' there.
                RaiseEvent fensavo_update_recipes_16_1_36Completed(Me, New fensavo_update_recipes_16_1_36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removal by record number only: the request carries the two company values plus
        ''' record_no, written as an XML int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_recipes", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_recipes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' Slot order is company_id, company_key, record_no, the same as in the Begin and Async
            ' variants below.
            Dim results() As Object = Me.Invoke("fensavo_delete_recipes", New Object() {company_id, company_key, record_no})
            ' The server's String reply is returned unchanged. Its meaning is decided by the
            ' server, not interpreted here.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of the recipe deletion. Its IAsyncResult is consumed only by
        ''' Endfensavo_delete_recipes.
        ''' </summary>
        Public Function Beginfensavo_delete_recipes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_recipes", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this with an IAsyncResult from a different Begin method would pair the wrong
        ''' call. Use the one from Beginfensavo_delete_recipes.
        ''' </summary>
        Public Function Endfensavo_delete_recipes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_delete_recipesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Passes Nothing as the state, so the completed event's UserState will be Nothing.
            Me.fensavo_delete_recipesAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_recipesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_recipesOperationCompleted Is Nothing) Then
                Me.fensavo_delete_recipesOperationCompleted = AddressOf Me.Onfensavo_delete_recipesOperationCompleted
            End If
            ' The callback stored in the field is passed in on every call, so each finished
            ' deletion runs Onfensavo_delete_recipesOperationCompleted.
            Me.InvokeAsync("fensavo_delete_recipes", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_recipesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_recipesOperationCompleted(ByVal arg As Object)
            ' The delete outcome reaches the program only through fensavo_delete_recipesCompleted,
            ' so the check decides whether it is reported at all.
            If (Not (Me.fensavo_delete_recipesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_recipesCompleted(Me, New fensavo_delete_recipesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three values as the recipe deletion but names a different operation, so
        ''' the action header and request element differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_performance_deviation_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_performance_deviation_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' The operation string here, the attribute on this method and the method's own name
            ' must stay identical. The other variants find their metadata through this name.
            Dim results() As Object = Me.Invoke("fensavo_delete_performance_deviation_group", New Object() {company_id, company_key, record_no})
            ' As with the other deletions, the reply is a String taken from index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the group deletion. Pair it with
        ''' Endfensavo_delete_performance_deviation_group.
        ''' </summary>
        Public Function Beginfensavo_delete_performance_deviation_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_performance_deviation_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then rethrows any error or returns the String reply.
        ''' </summary>
        Public Function Endfensavo_delete_performance_deviation_group(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_delete_performance_deviation_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates to the four-argument overload with Nothing as userState.
            Me.fensavo_delete_performance_deviation_groupAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_performance_deviation_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' A single callback field per operation keeps the group-deletion completions separate
            ' from the other operations' completions.
            If (Me.fensavo_delete_performance_deviation_groupOperationCompleted Is Nothing) Then
                Me.fensavo_delete_performance_deviation_groupOperationCompleted = AddressOf Me.Onfensavo_delete_performance_deviation_groupOperationCompleted
            End If
            ' Three slots in signature order: company_id, company_key, record_no.
            Me.InvokeAsync("fensavo_delete_performance_deviation_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_performance_deviation_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_performance_deviation_groupOperationCompleted(ByVal arg As Object)
            ' If there is no subscriber, the completion is dropped after the base class has
            ' finished the call.
            If (Not (Me.fensavo_delete_performance_deviation_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The state passed when the call started comes back here as UserState, so a
                ' handler can match results to calls.
                RaiseEvent fensavo_delete_performance_deviation_groupCompleted(Me, New fensavo_delete_performance_deviation_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless query apart from the two company values. The reply is deserialized into
        ''' a DataSet whose tables and columns come from the schema the server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_performance_deviation_groups", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_performance_deviation_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-slot argument array is the same shape as in the part-list query above.
            Dim results() As Object = Me.Invoke("fensavo_get_performance_deviation_groups", New Object() {company_id, company_key})
            ' A reply that is not a DataSet makes this cast throw, rather than returning a partial
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form of the group query. The DataSet is only available through
        ''' Endfensavo_get_performance_deviation_groups.
        ''' </summary>
        Public Function Beginfensavo_get_performance_deviation_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_performance_deviation_groups", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet comes from index 0 of the array that EndInvoke returns.
        ''' </summary>
        Public Function Endfensavo_get_performance_deviation_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_performance_deviation_groupsAsync(ByVal company_id As String, ByVal company_key As String)
            ' The two-argument form exists so callers that do not track state need not pass
            ' Nothing themselves.
            Me.fensavo_get_performance_deviation_groupsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_performance_deviation_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The field is checked for Nothing on every call but assigned only once.
            If (Me.fensavo_get_performance_deviation_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_get_performance_deviation_groupsOperationCompleted = AddressOf Me.Onfensavo_get_performance_deviation_groupsOperationCompleted
            End If
            ' Starts the query and returns at once. The DataSet arrives later through
            ' fensavo_get_performance_deviation_groupsCompleted.
            Me.InvokeAsync("fensavo_get_performance_deviation_groups", New Object() {company_id, company_key}, Me.fensavo_get_performance_deviation_groupsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_performance_deviation_groupsOperationCompleted(ByVal arg As Object)
            ' Building the event arguments is skipped when no handler is attached.
            If (Not (Me.fensavo_get_performance_deviation_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, which holds the DataSet at index 0, is handed to the typed
                ' event arguments.
                RaiseEvent fensavo_get_performance_deviation_groupsCompleted(Me, New fensavo_get_performance_deviation_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet of deviation codes, with the same request shape as the group query.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_performance_deviation_codes", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_performance_deviation_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Both the operation name and the two arguments must match the attributed method
            ' exactly for the base class to serialize the request.
            Dim results() As Object = Me.Invoke("fensavo_get_performance_deviation_codes", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the code query. The callback and asyncState are passed to
        ''' BeginInvoke unchanged.
        ''' </summary>
        Public Function Beginfensavo_get_performance_deviation_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_performance_deviation_codes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the begun call is raised here when the result is collected.
        ''' </summary>
        Public Function Endfensavo_get_performance_deviation_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_performance_deviation_codesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as the state so the three-argument overload does the work.
            Me.fensavo_get_performance_deviation_codesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_performance_deviation_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The callback field is created the first time any caller starts this query
            ' asynchronously.
            If (Me.fensavo_get_performance_deviation_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_performance_deviation_codesOperationCompleted = AddressOf Me.Onfensavo_get_performance_deviation_codesOperationCompleted
            End If
            ' The call is queued and this method returns before any network reply arrives.
            Me.InvokeAsync("fensavo_get_performance_deviation_codes", New Object() {company_id, company_key}, Me.fensavo_get_performance_deviation_codesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_performance_deviation_codesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to fensavo_get_performance_deviation_codesCompleted, the result
            ' of the code query is lost.
            If (Not (Me.fensavo_get_performance_deviation_codesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are carried along so handlers can check them before using
                ' the result.
                RaiseEvent fensavo_get_performance_deviation_codesCompleted(Me, New fensavo_get_performance_deviation_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One operation handles both creation and update of a deviation code. bolCreate is sent as
        ''' the last of eighteen values so the server can choose between them. record_no, group_id
        ''' and code_order are sent as XML int and active as boolean, so each always has a value.
        ''' The String fields go in as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_update_performance_deviation_code", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_update_performance_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal performance_deviation_code As String, ByVal description As String, ByVal notes As String, ByVal group_id As Integer, ByVal code_order As Integer, ByVal active As Boolean, ByVal performance_deviation_color As String, ByVal performance_deviation_help_text As String, ByVal SMS As String, ByVal SMS_message As String, ByVal eMail As String, ByVal eMail_message As String, ByVal external_command As String, ByVal opc_action_record_link As String, ByVal bolCreate As Boolean) As String
            ' Eighteen slots in strict signature order, from company_id through bolCreate. Many
            ' neighbouring slots are Strings, such as SMS and SMS_message or eMail and
            ' eMail_message, so a misordered entry would still serialize but would store text in
            ' the wrong field.
            Dim results() As Object = Me.Invoke("fensavo_create_update_performance_deviation_code", New Object() {company_id, company_key, record_no, performance_deviation_code, description, notes, group_id, code_order, active, performance_deviation_color, performance_deviation_help_text, SMS, SMS_message, eMail, eMail_message, external_command, opc_action_record_link, bolCreate})
            ' The create-or-update reply is a String taken from index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds callback and asyncState after the eighteen values.
        ''' Endfensavo_create_update_performance_deviation_code must be called with the result.
        ''' </summary>
        Public Function Beginfensavo_create_update_performance_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal performance_deviation_code As String, ByVal description As String, ByVal notes As String, ByVal group_id As Integer, ByVal code_order As Integer, ByVal active As Boolean, ByVal performance_deviation_color As String, ByVal performance_deviation_help_text As String, ByVal SMS As String, ByVal SMS_message As String, ByVal eMail As String, ByVal eMail_message As String, ByVal external_command As String, ByVal opc_action_record_link As String, ByVal bolCreate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_update_performance_deviation_code", New Object() {company_id, company_key, record_no, performance_deviation_code, description, notes, group_id, code_order, active, performance_deviation_color, performance_deviation_help_text, SMS, SMS_message, eMail, eMail_message, external_command, opc_action_record_link, bolCreate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String reply of the begun create-or-update, rethrowing any fault.
        ''' </summary>
        Public Function Endfensavo_create_update_performance_deviation_code(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_create_update_performance_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal performance_deviation_code As String, ByVal description As String, ByVal notes As String, ByVal group_id As Integer, ByVal code_order As Integer, ByVal active As Boolean, ByVal performance_deviation_color As String, ByVal performance_deviation_help_text As String, ByVal SMS As String, ByVal SMS_message As String, ByVal eMail As String, ByVal eMail_message As String, ByVal external_command As String, ByVal opc_action_record_link As String, ByVal bolCreate As Boolean)
            ' Forwards all eighteen values and passes Nothing as userState.
            Me.fensavo_create_update_performance_deviation_codeAsync(company_id, company_key, record_no, performance_deviation_code, description, notes, group_id, code_order, active, performance_deviation_color, performance_deviation_help_text, SMS, SMS_message, eMail, eMail_message, external_command, opc_action_record_link, bolCreate, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_update_performance_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal performance_deviation_code As String, ByVal description As String, ByVal notes As String, ByVal group_id As Integer, ByVal code_order As Integer, ByVal active As Boolean, ByVal performance_deviation_color As String, ByVal performance_deviation_help_text As String, ByVal SMS As String, ByVal SMS_message As String, ByVal eMail As String, ByVal eMail_message As String, ByVal external_command As String, ByVal opc_action_record_link As String, ByVal bolCreate As Boolean, ByVal userState As Object)
            ' Lazily creates the callback that InvokeAsync will call when the create-or-update
            ' finishes.
            If (Me.fensavo_create_update_performance_deviation_codeOperationCompleted Is Nothing) Then
                Me.fensavo_create_update_performance_deviation_codeOperationCompleted = AddressOf Me.Onfensavo_create_update_performance_deviation_codeOperationCompleted
            End If
            ' Must list the same eighteen values in the same order as the blocking and Begin
            ' forms. A parameter added to one form must be added to all of them.
            Me.InvokeAsync("fensavo_create_update_performance_deviation_code", New Object() {company_id, company_key, record_no, performance_deviation_code, description, notes, group_id, code_order, active, performance_deviation_color, performance_deviation_help_text, SMS, SMS_message, eMail, eMail_message, external_command, opc_action_record_link, bolCreate}, Me.fensavo_create_update_performance_deviation_codeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_update_performance_deviation_codeOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler listens for
            ' fensavo_create_update_performance_deviation_codeCompleted.
            If (Not (Me.fensavo_create_update_performance_deviation_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw reply array and the completion flags to the typed event arguments.
                RaiseEvent fensavo_create_update_performance_deviation_codeCompleted(Me, New fensavo_create_update_performance_deviation_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a deviation code by record_no, using the same three-value request as the other
        ''' deletions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_performance_deviation_code", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_performance_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' The operation string selects this attributed method's SOAP action and namespaces.
            Dim results() As Object = Me.Invoke("fensavo_delete_performance_deviation_code", New Object() {company_id, company_key, record_no})
            ' The String reply is passed back to the caller unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Start of the non-blocking code deletion. The matching End method returns its String.
        ''' </summary>
        Public Function Beginfensavo_delete_performance_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_performance_deviation_code", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses EndInvoke to wait for, and then unpack, the deletion started by
        ''' Beginfensavo_delete_performance_deviation_code.
        ''' </summary>
        Public Function Endfensavo_delete_performance_deviation_code(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_delete_performance_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Uses Nothing as userState so callers need not supply one.
            Me.fensavo_delete_performance_deviation_codeAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_performance_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion callback for code deletion is created once per client instance.
            If (Me.fensavo_delete_performance_deviation_codeOperationCompleted Is Nothing) Then
                Me.fensavo_delete_performance_deviation_codeOperationCompleted = AddressOf Me.Onfensavo_delete_performance_deviation_codeOperationCompleted
            End If
            ' Queues the deletion with the cached callback and the caller's state.
            Me.InvokeAsync("fensavo_delete_performance_deviation_code", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_performance_deviation_codeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_performance_deviation_codeOperationCompleted(ByVal arg As Object)
            ' A completed code deletion is reported only if a handler is attached.
            If (Not (Me.fensavo_delete_performance_deviation_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState returns the value given to the Async call, which lets several pending
                ' deletions be told apart.
                RaiseEvent fensavo_delete_performance_deviation_codeCompleted(Me, New fensavo_delete_performance_deviation_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet of machines with their deviation settings, requested with only the two
        ''' company values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_deviation_settings_machines", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_deviation_settings_machines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two-slot request shape as the other list queries.
            Dim results() As Object = Me.Invoke("fensavo_get_deviation_settings_machines", New Object() {company_id, company_key})
            ' The machine DataSet comes from index 0 of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine query. It must be paired with
        ''' Endfensavo_get_deviation_settings_machines.
        ''' </summary>
        Public Function Beginfensavo_get_deviation_settings_machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_deviation_settings_machines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the begun machine query or returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_deviation_settings_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_deviation_settings_machinesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience overload that passes Nothing as userState.
            Me.fensavo_get_deviation_settings_machinesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_deviation_settings_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the machine-query callback on first use.
            If (Me.fensavo_get_deviation_settings_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_deviation_settings_machinesOperationCompleted = AddressOf Me.Onfensavo_get_deviation_settings_machinesOperationCompleted
            End If
            ' Returns at once. The DataSet is delivered later through
            ' fensavo_get_deviation_settings_machinesCompleted.
            Me.InvokeAsync("fensavo_get_deviation_settings_machines", New Object() {company_id, company_key}, Me.fensavo_get_deviation_settings_machinesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_deviation_settings_machinesOperationCompleted(ByVal arg As Object)
            ' Without a handler the machine list is discarded after the call completes.
            If (Not (Me.fensavo_get_deviation_settings_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array and completion flags are wrapped in the operation's own
                ' event-argument type.
                RaiseEvent fensavo_get_deviation_settings_machinesCompleted(Me, New fensavo_get_deviation_settings_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Links a deviation code to a set of machines. machines is declared as Object(), so
        ''' XmlSerializer writes each element according to its runtime type. Every element must
        ''' therefore be a type the serializer can write in place of an untyped value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_machine_by_deviation_code", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_by_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machines() As Object) As String
            ' machines fills one slot of the argument array as a whole, so the server receives it
            ' as a single array parameter rather than as separate arguments.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_by_deviation_code", New Object() {company_id, company_key, code, machines})
            ' Returns the server's String reply from index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the machine update. The same machines array is sent once the
        ''' request is serialized.
        ''' </summary>
        Public Function Beginfensavo_update_machine_by_deviation_code(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machines() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_machine_by_deviation_code", New Object() {company_id, company_key, code, machines}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String reply of the begun machine update and rethrows any error from it.
        ''' </summary>
        Public Function Endfensavo_update_machine_by_deviation_code(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_update_machine_by_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machines() As Object)
            ' Forwards code and machines unchanged with Nothing as the state.
            Me.fensavo_update_machine_by_deviation_codeAsync(company_id, company_key, code, machines, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_machine_by_deviation_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal machines() As Object, ByVal userState As Object)
            ' Same lazy callback setup as the other Async methods, this time for the machine
            ' update.
            If (Me.fensavo_update_machine_by_deviation_codeOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_by_deviation_codeOperationCompleted = AddressOf Me.Onfensavo_update_machine_by_deviation_codeOperationCompleted
            End If
            ' The four slots, company_id, company_key, code and machines, must match the order
            ' used by the blocking and Begin forms.
            Me.InvokeAsync("fensavo_update_machine_by_deviation_code", New Object() {company_id, company_key, code, machines}, Me.fensavo_update_machine_by_deviation_codeOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
