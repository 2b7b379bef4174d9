' Client-side SOAP proxy members that forward calls to a remote web service. Each remote operation
' is exposed in four forms: a blocking call, a Begin/End pair built on IAsyncResult, and
' event-based Async overloads whose private completion handler raises a typed Completed event.
' Every form packs its arguments into an Object array in declared parameter order and passes it,
' with the operation name, to the inherited SoapHttpClientProtocol plumbing; the reply is then
' read from element 0 of the returned array. The event path relies on per-operation callback
' fields that are filled on first use and reused afterwards. The control back-color operation at
' the end is exposed here only as a blocking call.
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
        ''' The attribute supplies the SOAP action and the request and response namespaces. Literal
        ''' use with Wrapped style makes each parameter a child element of one wrapper element named
        ''' after the operation, so renaming a parameter changes the element name the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_scrap_by_category_from_card", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_scrap_by_category_from_card(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String) As String
            ' Invoke finds this method's attribute by reflecting on the proxy type under the given
            ' name, so the string must equal the method's own name. The array is serialized in
            ' order and must follow the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_delete_scrap_by_category_from_card", New Object() {strcompany_id, strcompany_key, strCategory})
            ' The return value is always element 0 of the results array. Because Option Strict is
            ' off, CType converts it at run time, and a Nothing element comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the reply arrives, and
        ''' asyncState is returned on the IAsyncResult so the caller can tell overlapping calls
        ''' apart.
        ''' </summary>
        Public Function Beginfensavo_delete_scrap_by_category_from_card(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_scrap_by_category_from_card", New Object() {strcompany_id, strcompany_key, strCategory}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must only receive the IAsyncResult returned by
        ''' Beginfensavo_delete_scrap_by_category_from_card, because the result layout is read as
        ''' this operation's.
        ''' </summary>
        Public Function Endfensavo_delete_scrap_by_category_from_card(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running. A failed call, such as a SOAP fault
            ' surfacing as SoapException, is rethrown here rather than returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event's UserState is Nothing and calls
        ''' started this way cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub fensavo_delete_scrap_by_category_from_cardAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String)
            Me.fensavo_delete_scrap_by_category_from_cardAsync(strcompany_id, strcompany_key, strCategory, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_scrap_by_category_from_cardAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String, ByVal userState As Object)
            ' The callback delegate is created only on the first Async call. The same instance is
            ' then reused for every later call of this operation.
            If (Me.fensavo_delete_scrap_by_category_from_cardOperationCompleted Is Nothing) Then
                Me.fensavo_delete_scrap_by_category_from_cardOperationCompleted = AddressOf Me.Onfensavo_delete_scrap_by_category_from_cardOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the stored callback is posted
            ' through the synchronization context captured when the call started, so in a UI
            ' application the handler runs on the UI thread.
            Me.InvokeAsync("fensavo_delete_scrap_by_category_from_card", New Object() {strcompany_id, strcompany_key, strCategory}, Me.fensavo_delete_scrap_by_category_from_cardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's InvokeCompletedEventArgs typed as Object. It rewraps that value
        ''' in the operation-specific args type, passing Results, Error, Cancelled and UserState
        ''' through unchanged.
        ''' </summary>
        Private Sub Onfensavo_delete_scrap_by_category_from_cardOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the Completed event is Nothing while no handler is
            ' attached. In that case the args object is never built and the reply is dropped.
            If (Not (Me.fensavo_delete_scrap_by_category_from_cardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, not thrown. A handler must check them before
                ' reading the result from the args object.
                RaiseEvent fensavo_delete_scrap_by_category_from_cardCompleted(Me, New fensavo_delete_scrap_by_category_from_cardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding shape as the other operations; only the action name differs, and it must
        ''' match the server's operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unit_qty_planned_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unit_qty_planned_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String) As Double
            ' The card number goes third. The server's reply is read as a Double.
            Dim results() As Object = Me.Invoke("fensavo_get_unit_qty_planned_order", New Object() {strcompany_id, strcompany_key, card_no})
            ' A boxed Double in results(0) unboxes directly. A Nothing element would become 0 and
            ' be indistinguishable from a real zero quantity.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same three values as the blocking call, plus the callback and
        ''' the state.
        ''' </summary>
        Public Function Beginfensavo_get_unit_qty_planned_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_unit_qty_planned_order", New Object() {strcompany_id, strcompany_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must pair with the Begin call of this same operation. The unboxing mirrors the blocking
        ''' method, so a Nothing element also ends up as 0 here.
        ''' </summary>
        Public Function Endfensavo_get_unit_qty_planned_order(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Delegates to the state-taking overload with Nothing, so the shared callback setup exists
        ''' in only one place.
        ''' </summary>
        Public Overloads Sub fensavo_get_unit_qty_planned_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String)
            Me.fensavo_get_unit_qty_planned_orderAsync(strcompany_id, strcompany_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event's UserState. For example, passing
        ''' a card number as the state lets one handler match replies from several overlapping
        ''' requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_unit_qty_planned_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_unit_qty_planned_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_unit_qty_planned_orderOperationCompleted = AddressOf Me.Onfensavo_get_unit_qty_planned_orderOperationCompleted
            End If
            ' The argument array must list the same three values, in the same order, as the
            ' blocking call uses.
            Me.InvokeAsync("fensavo_get_unit_qty_planned_order", New Object() {strcompany_id, strcompany_key, card_no}, Me.fensavo_get_unit_qty_planned_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. It converts the generic completion data
        ''' into the quantity-specific args before raising the event.
        ''' </summary>
        Private Sub Onfensavo_get_unit_qty_planned_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_unit_qty_planned_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is not unboxed here; the args object holds the raw Results array for
                ' the handler to read.
                RaiseEvent fensavo_get_unit_qty_planned_orderCompleted(Me, New fensavo_get_unit_qty_planned_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation sends only the company id and key. The reply is a whole DataSet rather
        ''' than a scalar.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_etouch_document_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_etouch_document_settings(ByVal strcompany_id As String, ByVal strcompany_key As String) As System.Data.DataSet
            ' Only two values go in the array, matching the two parameters. Adding a parameter
            ' means changing this array and the Begin and Async arrays together.
            Dim results() As Object = Me.Invoke("fensavo_get_etouch_document_settings", New Object() {strcompany_id, strcompany_key})
            ' The DataSet is rebuilt from the XML reply by the serializer. A Nothing element
            ' yields Nothing, so callers should check the result before reading its Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of the two-argument settings request. The state is returned
        ''' unchanged on the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_etouch_document_settings(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_etouch_document_settings", New Object() {strcompany_id, strcompany_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in if it has not arrived yet. It then casts element 0 to
        ''' DataSet, exactly like the blocking method.
        ''' </summary>
        Public Function Endfensavo_get_etouch_document_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the settings request with no user state attached.
        ''' </summary>
        Public Overloads Sub fensavo_get_etouch_document_settingsAsync(ByVal strcompany_id As String, ByVal strcompany_key As String)
            Me.fensavo_get_etouch_document_settingsAsync(strcompany_id, strcompany_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers the shared completion callback once, then queues the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_etouch_document_settingsAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal userState As Object)
            If (Me.fensavo_get_etouch_document_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_etouch_document_settingsOperationCompleted = AddressOf Me.Onfensavo_get_etouch_document_settingsOperationCompleted
            End If
            ' The callback field passed here is the one set just above, so the handler below
            ' receives every completion for this operation.
            Me.InvokeAsync("fensavo_get_etouch_document_settings", New Object() {strcompany_id, strcompany_key}, Me.fensavo_get_etouch_document_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing unless a handler is subscribed to the settings Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_etouch_document_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_etouch_document_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data so the handler can read the DataSet through the typed
                ' args.
                RaiseEvent fensavo_get_etouch_document_settingsCompleted(Me, New fensavo_get_etouch_document_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The user id is the third value sent. The reply is a DataSet, as with the document
        ''' settings operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_etouch_user_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_etouch_user_settings(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strUser_id As String) As System.Data.DataSet
            ' Positional array: company id, key, then user id. Swapping any two would send the
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_etouch_user_settings", New Object() {strcompany_id, strcompany_key, strUser_id})
            ' A Nothing element becomes Nothing, so an absent settings set must be checked for by
            ' the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start that carries the same three values as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_etouch_user_settings(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strUser_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_etouch_user_settings", New Object() {strcompany_id, strcompany_key, strUser_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Retrieves the DataSet once the matching Begin call has finished, or rethrows that call's
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_get_etouch_user_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the user-settings request with Nothing as its state.
        ''' </summary>
        Public Overloads Sub fensavo_get_etouch_user_settingsAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strUser_id As String)
            Me.fensavo_get_etouch_user_settingsAsync(strcompany_id, strcompany_key, strUser_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The callback field is filled on first use and shared by every later
        ''' call of this operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_etouch_user_settingsAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strUser_id As String, ByVal userState As Object)
            If (Me.fensavo_get_etouch_user_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_etouch_user_settingsOperationCompleted = AddressOf Me.Onfensavo_get_etouch_user_settingsOperationCompleted
            End If
            ' Queues the request. The reply is delivered through the synchronization context
            ' captured at this point.
            Me.InvokeAsync("fensavo_get_etouch_user_settings", New Object() {strcompany_id, strcompany_key, strUser_id}, Me.fensavo_get_etouch_user_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the library completion data into the user-settings Completed event, if anyone
        ''' is listening.
        ''' </summary>
        Private Sub Onfensavo_get_etouch_user_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_etouch_user_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along for the handler to inspect.
                RaiseEvent fensavo_get_etouch_user_settingsCompleted(Me, New fensavo_get_etouch_user_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a card number and returns a tool id as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_id_planned_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_id_planned_work_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String) As String
            ' Array order: company id, key, card number.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_id_planned_work_order", New Object() {strcompany_id, strcompany_key, card_no})
            ' A Nothing element stays Nothing, so an empty reply reaches the caller as Nothing
            ' rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Begin form; the card number is sent third, just as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_tool_id_planned_work_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_id_planned_work_order", New Object() {strcompany_id, strcompany_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call begun by the matching Begin method and returns the tool id string.
        ''' </summary>
        Public Function Endfensavo_get_tool_id_planned_work_order(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' No-state overload; forwards with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_id_planned_work_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String)
            Me.fensavo_get_tool_id_planned_work_orderAsync(strcompany_id, strcompany_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion callback, then sends the card number through InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_id_planned_work_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_id_planned_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_id_planned_work_orderOperationCompleted = AddressOf Me.Onfensavo_get_tool_id_planned_work_orderOperationCompleted
            End If
            ' The operation name string must match the blocking method's name, because the
            ' attribute is looked up under that name.
            Me.InvokeAsync("fensavo_get_tool_id_planned_work_order", New Object() {strcompany_id, strcompany_key, card_no}, Me.fensavo_get_tool_id_planned_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the tool-id Completed event only when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_get_tool_id_planned_work_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_id_planned_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the raw results inside the typed args, together with any
                ' error.
                RaiseEvent fensavo_get_tool_id_planned_work_orderCompleted(Me, New fensavo_get_tool_id_planned_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a tool id plus an ERP connection type and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_tool_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_tool_id(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String) As Boolean
            ' Four values are sent, with the connection type last.
            Dim results() As Object = Me.Invoke("fensavo_verify_tool_id", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type})
            ' CType turns a Nothing element into False, so a missing value reads the same as a
            ' failed verification.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the verification, with the same four values plus callback and
        ''' state.
        ''' </summary>
        Public Function Beginfensavo_verify_tool_id(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_verify_tool_id", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unboxes the Boolean reply after the matching Begin call completes.
        ''' </summary>
        Public Function Endfensavo_verify_tool_id(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload that forwards with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_verify_tool_idAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String)
            Me.fensavo_verify_tool_idAsync(strcompany_id, strcompany_key, tool_id, strErp_connection_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is registered once, then the four-value request is queued.
        ''' </summary>
        Public Overloads Sub fensavo_verify_tool_idAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            If (Me.fensavo_verify_tool_idOperationCompleted Is Nothing) Then
                Me.fensavo_verify_tool_idOperationCompleted = AddressOf Me.Onfensavo_verify_tool_idOperationCompleted
            End If
            ' Argument order matches the blocking call: company id, key, tool id, connection type.
            Me.InvokeAsync("fensavo_verify_tool_id", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, Me.fensavo_verify_tool_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data into the verification Completed event when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_verify_tool_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_tool_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged for the handler to check before
                ' trusting the result.
                RaiseEvent fensavo_verify_tool_idCompleted(Me, New fensavo_verify_tool_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a tool id and an ERP connection type and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_cavities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_cavities(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String) As Integer
            ' Positional array of four values; the server maps them to wrapper child elements in
            ' this order.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_cavities", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type})
            ' A boxed Integer unboxes directly. A Nothing element becomes 0, which the caller
            ' cannot tell apart from a real zero count.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The Begin form of the tool-id cavities request.
        ''' </summary>
        Public Function Beginfensavo_get_tool_cavities(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_cavities", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and unboxes the Integer the same way the blocking
        ''' method does.
        ''' </summary>
        Public Function Endfensavo_get_tool_cavities(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavitiesAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String)
            Me.fensavo_get_tool_cavitiesAsync(strcompany_id, strcompany_key, tool_id, strErp_connection_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' The shared callback field is set only on the first call.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavitiesAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_cavitiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_cavitiesOperationCompleted = AddressOf Me.Onfensavo_get_tool_cavitiesOperationCompleted
            End If
            ' The argument order matches fensavo_get_tool_cavities: company id, key, tool id, then
            ' ERP connection type.
            Me.InvokeAsync("fensavo_get_tool_cavities", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, Me.fensavo_get_tool_cavitiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the cavities Completed event only if a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_get_tool_cavitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_cavitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results, any error, and the user state.
                RaiseEvent fensavo_get_tool_cavitiesCompleted(Me, New fensavo_get_tool_cavitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cavities variant is keyed by card number rather than by tool id and connection
        ''' type, and takes one argument fewer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_cavities_planned_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_cavities_planned_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String) As Integer
            ' Three values are sent, with the card number third.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_cavities_planned_order", New Object() {strcompany_id, strcompany_key, strCard_no})
            ' Converts the reply to Integer; a Nothing element yields 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the card-keyed cavities request.
        ''' </summary>
        Public Function Beginfensavo_get_tool_cavities_planned_order(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_cavities_planned_order", New Object() {strcompany_id, strcompany_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and returns the cavity count.
        ''' </summary>
        Public Function Endfensavo_get_tool_cavities_planned_order(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavities_planned_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String)
            Me.fensavo_get_tool_cavities_planned_orderAsync(strcompany_id, strcompany_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily registers the completion callback, then queues the card-keyed request.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavities_planned_orderAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_cavities_planned_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_cavities_planned_orderOperationCompleted = AddressOf Me.Onfensavo_get_tool_cavities_planned_orderOperationCompleted
            End If
            ' This name differs from the tool-id cavities operation, so this call reaches the
            ' card-keyed server operation.
            Me.InvokeAsync("fensavo_get_tool_cavities_planned_order", New Object() {strcompany_id, strcompany_key, strCard_no}, Me.fensavo_get_tool_cavities_planned_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the card-keyed request finishes and raises its own Completed event, not the
        ''' tool-id variant's.
        ''' </summary>
        Private Sub Onfensavo_get_tool_cavities_planned_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_cavities_planned_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState in the card-keyed args type.
                RaiseEvent fensavo_get_tool_cavities_planned_orderCompleted(Me, New fensavo_get_tool_cavities_planned_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same arguments as fensavo_get_tool_cavities but has its own
        ''' action URI. Each method reaches a different server operation, so the two are not
        ''' interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_cavities_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_cavities_2(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String) As Integer
            ' Same four-value layout as the first cavities call. Only the operation name, which
            ' selects this method's own attribute, differs.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_cavities_2", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type})
            ' Unboxes the Integer; a Nothing element yields 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the state is returned unchanged on the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_tool_cavities_2(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_cavities_2", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the Begin call of this operation, not from the other
        ''' cavities operations.
        ''' </summary>
        Public Function Endfensavo_get_tool_cavities_2(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavities_2Async(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String)
            Me.fensavo_get_tool_cavities_2Async(strcompany_id, strcompany_key, tool_id, strErp_connection_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Its own callback field keeps completions of this variant separate from the other
        ''' cavities operations.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_cavities_2Async(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal tool_id As String, ByVal strErp_connection_type As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_cavities_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_cavities_2OperationCompleted = AddressOf Me.Onfensavo_get_tool_cavities_2OperationCompleted
            End If
            ' Sends the same four values in the same order as its blocking form.
            Me.InvokeAsync("fensavo_get_tool_cavities_2", New Object() {strcompany_id, strcompany_key, tool_id, strErp_connection_type}, Me.fensavo_get_tool_cavities_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this variant's Completed event when it has a subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_tool_cavities_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_cavities_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded for the handler to inspect before it reads
                ' Results.
                RaiseEvent fensavo_get_tool_cavities_2Completed(Me, New fensavo_get_tool_cavities_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter names here have no str prefix. Under Wrapped style these names become
        ''' element names, so they must match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_order_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_order_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Order: company id, key, machine id, then card number.
            Dim results() As Object = Me.Invoke("fensavo_get_running_order_by_card_no", New Object() {company_id, company_key, machine_id, strCard_no})
            ' The reply DataSet is rebuilt from XML; a Nothing element yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start carrying the machine id and the card number.
        ''' </summary>
        Public Function Beginfensavo_get_running_order_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_order_by_card_no", New Object() {company_id, company_key, machine_id, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and casts element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_running_order_by_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_order_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String)
            Me.fensavo_get_running_order_by_card_noAsync(company_id, company_key, machine_id, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers the shared callback on first use, then queues the running-order request.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_order_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_running_order_by_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_order_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_running_order_by_card_noOperationCompleted
            End If
            ' The array order must match the blocking call, or machine and card values would be
            ' swapped on the wire.
            Me.InvokeAsync("fensavo_get_running_order_by_card_no", New Object() {company_id, company_key, machine_id, strCard_no}, Me.fensavo_get_running_order_by_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the running-order Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_running_order_by_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_order_by_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the DataSet result along with any error or cancellation.
                RaiseEvent fensavo_get_running_order_by_card_noCompleted(Me, New fensavo_get_running_order_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals joined with the line continuation. The
        ''' joined text must spell the operation name exactly, since the server dispatches on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_get_control_backcolor_stopreason_red_" & _
            "yellow_green", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function attention_get_control_backcolor_stopreason_red_yellow_green(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String) As String
            ' Three values are sent: company id, key, then machine id.
            Dim results() As Object = Me.Invoke("attention_get_control_backcolor_stopreason_red_yellow_green", New Object() {strcompany_id, strcompany_key, strMachine_id})
            ' The reply is read as a String; a Nothing element comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
