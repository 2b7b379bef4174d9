' Client proxy operations that send SOAP requests for material reportings, cancelling a forced
' stop, attention setup data, admin symbol and database data, order lookups per machine, produced
' quantities, debug settings and the machine-to-ERP mapping. Each remote operation is offered
' three ways: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and
' an event-based Async overload pair that feeds InvokeAsync and reports back through a private
' handler that raises a Completed event. Every path packs its arguments into an Object array whose
' order must match the method's parameter list, with company_id and company_key always first.
' Replies are read from index 0 of the returned array. The event path keeps one delegate field per
' operation, which the Async overload creates on first use and reuses afterwards.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAPAction and the request and response namespaces fix the wire contract with the
        ''' server. Wrapped style puts each parameter in a child element named after that parameter,
        ''' inside an element named after the operation, so renaming the method or a parameter
        ''' changes the XML sent even though callers still compile. Literal use adds no SOAP
        ''' encoding type annotations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_new_material_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_new_material_reportings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke looks this method up by the name string, reads the SOAP attribute above,
            ' serializes the array in order and blocks until the reply arrives. A SOAP fault
            ' surfaces as a SoapException and a transport failure as a WebException, so no value
            ' is returned when the call fails.
            Dim results() As Object = Me.Invoke("fensavo_get_new_material_reportings", New Object() {company_id, company_key})
            ' The operation's single return value is in slot 0. CType turns a Nothing there into a
            ' Nothing DataSet rather than throwing, so callers must check for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback may run on a
        ''' different thread than the caller, and asyncState comes back unchanged through
        ''' IAsyncResult.AsyncState. For example, passing 7 as asyncState gives an IAsyncResult
        ''' whose AsyncState is 7.
        ''' </summary>
        Public Function Beginfensavo_get_new_material_reportings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_new_material_reportings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_new_material_reportings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Expects the IAsyncResult returned by the matching Begin method. EndInvoke waits if
            ' the call has not finished yet and rethrows any fault or transport error captured
            ' during the call, so errors from the Begin path appear here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event for this call carries Nothing in
        ''' UserState and cannot be told apart from other Nothing-state calls of the same operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_new_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_new_material_reportingsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_new_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call and then reused, so
            ' all outstanding calls of this operation share one handler and are told apart only by
            ' userState.
            If (Me.fensavo_get_new_material_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_new_material_reportingsOperationCompleted = AddressOf Me.Onfensavo_get_new_material_reportingsOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the handler runs back
            ' on the starting thread when one exists, such as a UI thread. Errors are not thrown
            ' here but are delivered later in the event arguments. Passing the same userState to
            ' CancelAsync cancels this call.
            Me.InvokeAsync("fensavo_get_new_material_reportings", New Object() {company_id, company_key}, Me.fensavo_get_new_material_reportingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that InvokeAsync builds when the reply, a failure or
        ''' a cancellation finishes the call.
        ''' </summary>
        Private Sub Onfensavo_get_new_material_reportingsOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field that VB creates for the Completed event. When no
            ' handler is subscribed, the result and any error are dropped silently.
            If (Not (Me.fensavo_get_new_material_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged into the
                ' operation-specific argument type. Handlers must check Error and Cancelled before
                ' reading the result.
                RaiseEvent fensavo_get_new_material_reportingsCompleted(Me, New fensavo_get_new_material_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the read operations in this file, this one sends a record number, a status and a
        ''' logged text, and gets back one string rather than a DataSet. Under Wrapped style,
        ''' record_no "12" and strStatus "OK" travel as a record_no element holding 12 followed by a
        ''' strStatus element holding OK.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_material_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_material_reportings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal strStatus As String, ByVal strLogged_text As String) As String
            ' The order is company_id, company_key, record_no, strStatus, strLogged_text. Invoke
            ' matches values to elements by position, so swapping two of these String values still
            ' compiles but sends each value under the other's element.
            Dim results() As Object = Me.Invoke("fensavo_update_material_reportings", New Object() {company_id, company_key, record_no, strStatus, strLogged_text})
            ' A Nothing reply stays Nothing after the cast. What the returned text means is
            ' decided by the server.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_update_material_reportings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal strStatus As String, ByVal strLogged_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same five-value array as the blocking call, so both paths must be kept in
            ' step when a parameter is added or moved.
            Return Me.BeginInvoke("fensavo_update_material_reportings", New Object() {company_id, company_key, record_no, strStatus, strLogged_text}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_material_reportings(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault raised by the update on the server comes back from EndInvoke, not from the
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_update_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal strStatus As String, ByVal strLogged_text As String)
            ' Forwards to the userState overload with Nothing, keeping one place that sets up the
            ' completion delegate.
            Me.fensavo_update_material_reportingsAsync(company_id, company_key, record_no, strStatus, strLogged_text, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal strStatus As String, ByVal strLogged_text As String, ByVal userState As Object)
            ' Set up lazily so that creating the proxy does not bind a delegate for operations
            ' that are never called asynchronously.
            If (Me.fensavo_update_material_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_update_material_reportingsOperationCompleted = AddressOf Me.Onfensavo_update_material_reportingsOperationCompleted
            End If
            ' Same positional array as the synchronous update. The string result reaches
            ' subscribers only through the Completed event.
            Me.InvokeAsync("fensavo_update_material_reportings", New Object() {company_id, company_key, record_no, strStatus, strLogged_text}, Me.fensavo_update_material_reportingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_material_reportingsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed update is never seen by the caller on this path.
            If (Not (Me.fensavo_update_material_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for the update's Completed event. The server's string
                ' stays in the first Results slot.
                RaiseEvent fensavo_update_material_reportingsCompleted(Me, New fensavo_update_material_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the target by machine_id alone, besides the company pair, and returns a
        ''' string from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_cancel_forced_stop", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_cancel_forced_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' The three values go as company_id, company_key, machine_id. Passing Nothing for
            ' machine_id still sends the request, and the server decides how to treat the missing
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_cancel_forced_stop", New Object() {company_id, company_key, machine_id})
            ' Cast of slot 0 to String. A Nothing reply yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_cancel_forced_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path for cancelling a forced stop. It must be paired with exactly one
            ' Endfensavo_cancel_forced_stop call to collect the reply or the error.
            Return Me.BeginInvoke("fensavo_cancel_forced_stop", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_cancel_forced_stop(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion if needed, then returns or throws the same way as the blocking
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_cancel_forced_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' No user state is attached to this cancel request.
            Me.fensavo_cancel_forced_stopAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_cancel_forced_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Shares the pattern of the other operations: one delegate per operation, created
            ' once.
            If (Me.fensavo_cancel_forced_stopOperationCompleted Is Nothing) Then
                Me.fensavo_cancel_forced_stopOperationCompleted = AddressOf Me.Onfensavo_cancel_forced_stopOperationCompleted
            End If
            ' Returns before the server answers. Nothing here tells the caller whether the stop
            ' was cancelled until the Completed event fires.
            Me.InvokeAsync("fensavo_cancel_forced_stop", New Object() {company_id, company_key, machine_id}, Me.fensavo_cancel_forced_stopOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_cancel_forced_stopOperationCompleted(ByVal arg As Object)
            ' Raises the event only when someone has subscribed.
            If (Not (Me.fensavo_cancel_forced_stopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments object carries the server's string, or the error if the call
                ' failed.
                RaiseEvent fensavo_cancel_forced_stopCompleted(Me, New fensavo_cancel_forced_stopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split with &amp; only to keep the line short. The pieces join with
        ''' no separator, and the joined value must equal the server's action exactly or the request
        ''' is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_attention_slide_sy" & _ 
            "mbols", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_attention_slide_symbols(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company pair. Invoke matches the name string to this method, so the
            ' string and the method name must stay identical.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_attention_slide_symbols", New Object() {company_id, company_key})
            ' The reply is read as a DataSet. A Nothing reply yields Nothing rather than an
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_server_admin_get_attention_slide_symbols(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-value array as the blocking call. The callback is invoked once, when the
            ' call ends.
            Return Me.BeginInvoke("fensavo_server_admin_get_attention_slide_symbols", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_get_attention_slide_symbols(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error captured during the asynchronous symbol request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_server_admin_get_attention_slide_symbolsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the userState overload with Nothing.
            Me.fensavo_server_admin_get_attention_slide_symbolsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_get_attention_slide_symbolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the shared completion delegate on first use.
            If (Me.fensavo_server_admin_get_attention_slide_symbolsOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_attention_slide_symbolsOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_attention_slide_symbolsOperationCompleted
            End If
            ' Queues the request and returns. The result reaches subscribers of the Completed
            ' event.
            Me.InvokeAsync("fensavo_server_admin_get_attention_slide_symbols", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_attention_slide_symbolsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_attention_slide_symbolsOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the returned DataSet is discarded.
            If (Not (Me.fensavo_server_admin_get_attention_slide_symbolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results through unchanged.
                RaiseEvent fensavo_server_admin_get_attention_slide_symbolsCompleted(Me, New fensavo_server_admin_get_attention_slide_symbolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another company-pair-only read that returns a DataSet. Its shape is decided by the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_db_version", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_db_version(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread for the full round trip. On a UI thread, the Async or
            ' Begin form avoids freezing the interface.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_db_version", New Object() {company_id, company_key})
            ' Slot 0 holds the DataSet, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_server_admin_get_db_version(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous start for the database-version request. asyncState is returned
            ' through the IAsyncResult.
            Return Me.BeginInvoke("fensavo_server_admin_get_db_version", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_get_db_version(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult from Beginfensavo_server_admin_get_db_version, not
            ' from another operation's Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_server_admin_get_db_versionAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_server_admin_get_db_versionAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_get_db_versionAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy one-time creation of this operation's completion delegate.
            If (Me.fensavo_server_admin_get_db_versionOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_db_versionOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_db_versionOperationCompleted
            End If
            ' Errors from this request arrive in the event arguments rather than being thrown.
            Me.InvokeAsync("fensavo_server_admin_get_db_version", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_db_versionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_db_versionOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification and no error report.
            If (Not (Me.fensavo_server_admin_get_db_versionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results to the version-specific event arguments.
                RaiseEvent fensavo_server_admin_get_db_versionCompleted(Me, New fensavo_server_admin_get_db_versionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Besides the company pair, this operation sends two criteria strings and a Boolean. Under
        ''' Literal style the Boolean travels as an xs:boolean element holding true or false, not as
        ''' free text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_setup_data_v2_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_setup_data_v2_3_0(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal bolDelete As Boolean) As System.Data.DataSet
            ' bolDelete is boxed into the Object array next to the four strings. The positions
            ' must stay company_id, company_key, strCriteria, strCriteria_value, bolDelete for the
            ' elements to line up.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_setup_data_v2_3_0", New Object() {company_id, company_key, strCriteria, strCriteria_value, bolDelete})
            ' Returns the setup DataSet from slot 0, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_attention_get_setup_data_v2_3_0(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal bolDelete As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five-value array, including the boxed Boolean, as the blocking call.
            Return Me.BeginInvoke("fensavo_attention_get_setup_data_v2_3_0", New Object() {company_id, company_key, strCriteria, strCriteria_value, bolDelete}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_get_setup_data_v2_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any captured fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_attention_get_setup_data_v2_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal bolDelete As Boolean)
            ' Forwards all five values with a Nothing userState.
            Me.fensavo_attention_get_setup_data_v2_3_0Async(company_id, company_key, strCriteria, strCriteria_value, bolDelete, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_get_setup_data_v2_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal bolDelete As Boolean, ByVal userState As Object)
            ' Reuses one completion delegate across all setup-data requests.
            If (Me.fensavo_attention_get_setup_data_v2_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_setup_data_v2_3_0OperationCompleted = AddressOf Me.Onfensavo_attention_get_setup_data_v2_3_0OperationCompleted
            End If
            ' The request is sent in the background, so a true bolDelete has its effect on the
            ' server before the caller is told anything.
            Me.InvokeAsync("fensavo_attention_get_setup_data_v2_3_0", New Object() {company_id, company_key, strCriteria, strCriteria_value, bolDelete}, Me.fensavo_attention_get_setup_data_v2_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_get_setup_data_v2_3_0OperationCompleted(ByVal arg As Object)
            ' Only subscribed handlers see the reply.
            If (Not (Me.fensavo_attention_get_setup_data_v2_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState flow through unchanged.
                RaiseEvent fensavo_attention_get_setup_data_v2_3_0Completed(Me, New fensavo_attention_get_setup_data_v2_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another action split across two lines. The two literals are joined with no space to form
        ''' the exact action value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_first_running_order_at_" & _ 
            "machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_first_running_order_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Sends the company pair and machine_id, in that order, and waits for a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_first_running_order_at_machine", New Object() {company_id, company_key, machine_id})
            ' A Nothing reply yields a Nothing DataSet, so check before reading rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_attention_get_first_running_order_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous start of the first-running-order lookup.
            Return Me.BeginInvoke("fensavo_attention_get_first_running_order_at_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_get_first_running_order_at_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Only the IAsyncResult from the matching Begin method is valid here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_attention_get_first_running_order_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_attention_get_first_running_order_at_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_get_first_running_order_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Created once, then shared by every asynchronous call of this lookup.
            If (Me.fensavo_attention_get_first_running_order_at_machineOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_first_running_order_at_machineOperationCompleted = AddressOf Me.Onfensavo_attention_get_first_running_order_at_machineOperationCompleted
            End If
            ' Handlers run on the captured context once the reply arrives.
            Me.InvokeAsync("fensavo_attention_get_first_running_order_at_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_attention_get_first_running_order_at_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_get_first_running_order_at_machineOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the lookup result is lost.
            If (Not (Me.fensavo_attention_get_first_running_order_at_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the wrapped results.
                RaiseEvent fensavo_attention_get_first_running_order_at_machineCompleted(Me, New fensavo_attention_get_first_running_order_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is again joined from two pieces. This operation takes erp_resource and
        ''' running_card_no instead of a machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_next_planned_order_at_m" & _ 
            "achine_IFS", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_next_planned_order_at_machine_IFS(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal running_card_no As String) As System.Data.DataSet
            ' The values are sent as company_id, company_key, erp_resource, running_card_no.
            ' Swapping the two trailing strings would compile but query with the values under the
            ' wrong elements.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_next_planned_order_at_machine_IFS", New Object() {company_id, company_key, erp_resource, running_card_no})
            ' The next-order DataSet from slot 0, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_attention_get_next_planned_order_at_machine_IFS(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal running_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-value array as the blocking call.
            Return Me.BeginInvoke("fensavo_attention_get_next_planned_order_at_machine_IFS", New Object() {company_id, company_key, erp_resource, running_card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_get_next_planned_order_at_machine_IFS(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any transport or SOAP error from the background call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_attention_get_next_planned_order_at_machine_IFSAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal running_card_no As String)
            ' Passes Nothing as userState.
            Me.fensavo_attention_get_next_planned_order_at_machine_IFSAsync(company_id, company_key, erp_resource, running_card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_get_next_planned_order_at_machine_IFSAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal running_card_no As String, ByVal userState As Object)
            ' Lazily binds this operation's completion handler.
            If (Me.fensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted = AddressOf Me.Onfensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted
            End If
            ' Sends the request in the background. The result and any error arrive through the
            ' Completed event.
            Me.InvokeAsync("fensavo_attention_get_next_planned_order_at_machine_IFS", New Object() {company_id, company_key, erp_resource, running_card_no}, Me.fensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building the event arguments.
            If (Not (Me.fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for the next-planned-order event.
                RaiseEvent fensavo_attention_get_next_planned_order_at_machine_IFSCompleted(Me, New fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by card_no and returns the answer as a DataSet, not as a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_produced_qty_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_produced_qty_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' The values are sent as company_id, company_key, card_no.
            Dim results() As Object = Me.Invoke("fensavo_get_produced_qty_by_card_no", New Object() {company_id, company_key, card_no})
            ' Any quantity must be read from the DataSet's tables. A Nothing reply gives a Nothing
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_produced_qty_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the produced-quantity lookup.
            Return Me.BeginInvoke("fensavo_get_produced_qty_by_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_produced_qty_by_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be called once per Begin call to collect the result or the error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_produced_qty_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_produced_qty_by_card_noAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_produced_qty_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' One completion delegate is shared by all calls of this lookup.
            If (Me.fensavo_get_produced_qty_by_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_produced_qty_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_produced_qty_by_card_noOperationCompleted
            End If
            ' Errors from the background call arrive in the event arguments rather than being
            ' thrown.
            Me.InvokeAsync("fensavo_get_produced_qty_by_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_produced_qty_by_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_produced_qty_by_card_noOperationCompleted(ByVal arg As Object)
            ' No subscribers means the reply is dropped.
            If (Not (Me.fensavo_get_produced_qty_by_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results through to the quantity event.
                RaiseEvent fensavo_get_produced_qty_by_card_noCompleted(Me, New fensavo_get_produced_qty_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Company-pair-only read that returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_debug_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_debug_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the server answers or fails.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_debug_settings", New Object() {company_id, company_key})
            ' Slot 0 holds the DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_attention_get_debug_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the company pair only.
            Return Me.BeginInvoke("fensavo_attention_get_debug_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_get_debug_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any captured fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_attention_get_debug_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_attention_get_debug_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_get_debug_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.fensavo_attention_get_debug_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_debug_settingsOperationCompleted = AddressOf Me.Onfensavo_attention_get_debug_settingsOperationCompleted
            End If
            ' Queues the request and returns at once.
            Me.InvokeAsync("fensavo_attention_get_debug_settings", New Object() {company_id, company_key}, Me.fensavo_attention_get_debug_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_get_debug_settingsOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the reply is dropped.
            If (Not (Me.fensavo_attention_get_debug_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for the debug-settings event.
                RaiseEvent fensavo_attention_get_debug_settingsCompleted(Me, New fensavo_attention_get_debug_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Company-pair-only read whose DataSet comes back under the same namespaces as every other
        ''' operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_erp_mapping", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_erp_mapping(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends company_id then company_key and blocks for the reply.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_erp_mapping", New Object() {company_id, company_key})
            ' A Nothing reply yields Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_erp_mapping(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin half of the mapping request. Pair it with
            ' Endfensavo_get_machine_erp_mapping.
            Return Me.BeginInvoke("fensavo_get_machine_erp_mapping", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_erp_mapping(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the mapping DataSet or rethrows the error captured during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_erp_mappingAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as userState to the full overload.
            Me.fensavo_get_machine_erp_mappingAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_erp_mappingAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled here on the first asynchronous
            ' mapping request.
            If (Me.fensavo_get_machine_erp_mappingOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_erp_mappingOperationCompleted = AddressOf Me.Onfensavo_get_machine_erp_mappingOperationCompleted
            End If
            ' Completion is routed through the shared delegate, so the result reaches callers only
            ' through the operation's Completed event.
            Me.InvokeAsync("fensavo_get_machine_erp_mapping", New Object() {company_id, company_key}, Me.fensavo_get_machine_erp_mappingOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
