' Wraps a remote SOAP web service so that each of its operations can be called like an ordinary
' method. Every operation comes in up to three forms: a blocking call, a Begin/End pair for the
' IAsyncResult pattern, and Async overloads that report back through a Completed event. All three
' pass the operation name and an Object array of arguments to the base SoapHttpClientProtocol. The
' base class serializes them as wrapped, literal, document-style SOAP and returns the reply values
' as an Object array whose first element is the result. The Async form keeps one completion
' delegate per operation in a field that is created on first use. A private handler converts the
' base class's InvokeCompletedEventArgs into the operation's own typed event arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function Endfensavo_check_operation_status_update(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the request started by the matching BeginInvoke finishes,
            ' then yields the reply values. A SOAP fault or transport error is thrown here, not
            ' from the Begin call, so error handling must wrap the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the return value of the operation. CType passes a Nothing reply
            ' through as Nothing and throws InvalidCastException if the reply was deserialized to
            ' something other than a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_operation_status_updateAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the overload below with a Nothing user state. The Completed event for
            ' this call therefore carries no token to tell it apart from other calls to the same
            ' operation still in flight.
            Me.fensavo_check_operation_status_updateAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_operation_status_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion callback is built on the first Async call and kept in a field. Later
            ' calls to this operation reuse that one delegate, and the Nothing test is what limits
            ' the setup to the first call.
            If (Me.fensavo_check_operation_status_updateOperationCompleted Is Nothing) Then
                Me.fensavo_check_operation_status_updateOperationCompleted = AddressOf Me.Onfensavo_check_operation_status_updateOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class captures the caller's synchronization
            ' context and later runs the callback through it, so a call made on a UI thread raises
            ' its Completed event back on that thread. The Object array order is the wire
            ' parameter order and must stay company_id, company_key.
            Me.InvokeAsync("fensavo_check_operation_status_update", New Object() {company_id, company_key}, Me.fensavo_check_operation_status_updateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class hands to the callback as a
        ''' plain Object, and re-raises it as this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_check_operation_status_updateOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps a field named after the event with an Event suffix, and it is
            ' Nothing while no handler is attached. In that case no arguments are built and the
            ' reply, including any error it carries, is dropped without notice.
            If (Not (Me.fensavo_check_operation_status_updateCompletedEvent) Is Nothing) Then
                ' InvokeAsync gives its callback an InvokeCompletedEventArgs, so this cast holds
                ' for the callback registered in the method above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. When Error is
                ' set or Cancelled is True, Results carries no usable return value, so handlers
                ' should test those two first.
                RaiseEvent fensavo_check_operation_status_updateCompleted(Me, New fensavo_check_operation_status_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_connection_string", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_connection_string(ByVal company_id As String, ByVal company_key As String) As String
            ' Invoke finds the SOAP metadata for the call by the name given as its first argument.
            ' That string must equal the name of this method, which carries
            ' SoapDocumentMethodAttribute, so renaming one without the other breaks the call. The
            ' call blocks the current thread until the reply arrives or the request times out.
            Dim results() As Object = Me.Invoke("fensavo_get_connection_string", New Object() {company_id, company_key})
            ' Element 0 is the string the service returned, cast without further checks. Callers
            ' must handle a Nothing reply themselves.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_connection_string(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that the End
            ' method needs. The callback runs on whichever thread completes the request and is not
            ' marshalled back to the caller's context. asyncState comes back through
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_get_connection_string", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_connection_string(ByVal asyncResult As System.IAsyncResult) As String
            ' Pass exactly the IAsyncResult returned by the matching Begin call. If the reply is
            ' not in yet, EndInvoke waits for it, so calling End straight after Begin turns the
            ' pair back into a blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking form: the first reply value cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_connection_stringAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience form with no user state. Use the longer overload when several
            ' connection-string requests may overlap and the handler must know which one finished.
            Me.fensavo_get_connection_stringAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_connection_stringAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field belongs to this operation alone. Each operation in this class has
            ' its own field and handler, so their Completed events never cross.
            If (Me.fensavo_get_connection_stringOperationCompleted Is Nothing) Then
                Me.fensavo_get_connection_stringOperationCompleted = AddressOf Me.Onfensavo_get_connection_stringOperationCompleted
            End If
            ' The user state travels with the request and is handed back untouched in the event
            ' arguments. It is also the token the base class's CancelAsync uses to cancel this
            ' call.
            Me.InvokeAsync("fensavo_get_connection_string", New Object() {company_id, company_key}, Me.fensavo_get_connection_stringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs in the context captured by InvokeAsync once the connection-string reply, error or
        ''' cancellation is known.
        ''' </summary>
        Private Sub Onfensavo_get_connection_stringOperationCompleted(ByVal arg As Object)
            ' With no subscriber the method ends here. A handler must therefore be attached to the
            ' Completed event before the reply can arrive, in practice before the Async call is
            ' made.
            If (Not (Me.fensavo_get_connection_stringCompletedEvent) Is Nothing) Then
                ' The untyped callback argument is narrowed back to the base class's completion
                ' arguments so that its four parts can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the raw Results array; the string reply sits at index 0
                ' of that array.
                RaiseEvent fensavo_get_connection_stringCompleted(Me, New fensavo_get_connection_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_opc_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_opc_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The three arguments become child elements of a wrapper element named after the
            ' operation, because ParameterStyle is Wrapped and Use is Literal. For a machine_id of
            ' M1 the body holds company_id, company_key and then M1, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_opc_process_values", New Object() {company_id, company_key, machine_id})
            ' The reply is deserialized into a DataSet whose tables and columns are whatever the
            ' service sends. This method does not inspect them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_opc_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same three-element argument array as the blocking call. Changing the order
            ' in one form but not the others would send different requests for the same operation.
            Return Me.BeginInvoke("fensavo_get_opc_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_opc_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the request begun by the matching Begin method and rethrows any failure
            ' recorded while it ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing result comes back as Nothing rather than an empty DataSet, so callers
            ' should test for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_opc_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' machine_id is passed through unchanged and the user state is set to Nothing.
            Me.fensavo_get_opc_process_valuesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_opc_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy set-up of the shared completion delegate for this operation; only the first
            ' Async call finds it Nothing.
            If (Me.fensavo_get_opc_process_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_opc_process_valuesOperationCompleted = AddressOf Me.Onfensavo_get_opc_process_valuesOperationCompleted
            End If
            ' The argument array is built anew on every call, so later changes to the caller's
            ' variables do not affect a request already queued.
            Me.InvokeAsync("fensavo_get_opc_process_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_opc_process_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the process-values request, called once per InvokeAsync call.
        ''' </summary>
        Private Sub Onfensavo_get_opc_process_valuesOperationCompleted(ByVal arg As Object)
            ' Skips all work when the Completed event has no handlers.
            If (Not (Me.fensavo_get_opc_process_valuesCompletedEvent) Is Nothing) Then
                ' The cast recovers the base class's result record from the Object the callback
                ' receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed with the event is this proxy instance, so one handler can
                ' serve several proxies and still tell them apart.
                RaiseEvent fensavo_get_opc_process_valuesCompleted(Me, New fensavo_get_opc_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String) As System.Data.DataSet
            ' The query text goes out as a single string element. XmlSerializer escapes characters
            ' such as less-than and ampersand, so the text reaches the service exactly as given.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview", New Object() {company_id, company_key, sql_query})
            ' Rows returned by the query arrive inside the DataSet in element 0 of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_execute_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the same call. Its IAsyncResult must later be handed to the End method
            ' for this operation and not to another operation's End method.
            Return Me.BeginInvoke("fensavo_execute_sql_overview", New Object() {company_id, company_key, sql_query}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_sql_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed, then returns the raw reply values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form, so both routes give the caller the same shape of
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String)
            ' Short overload; the Completed event's UserState will be Nothing.
            Me.fensavo_execute_sql_overviewAsync(company_id, company_key, sql_query, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query As String, ByVal userState As Object)
            ' Shares its delegate field with no other operation, so attaching handlers here does
            ' not affect the other operations.
            If (Me.fensavo_execute_sql_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_overviewOperationCompleted = AddressOf Me.Onfensavo_execute_sql_overviewOperationCompleted
            End If
            ' sql_query is placed third in the array, matching the third parameter in the
            ' service's message.
            Me.InvokeAsync("fensavo_execute_sql_overview", New Object() {company_id, company_key, sql_query}, Me.fensavo_execute_sql_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the query request once the base class reports completion.
        ''' </summary>
        Private Sub Onfensavo_execute_sql_overviewOperationCompleted(ByVal arg As Object)
            ' No listeners means no event arguments are created and nothing else happens.
            If (Not (Me.fensavo_execute_sql_overviewCompletedEvent) Is Nothing) Then
                ' Recovers the base class's completion record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error on these arguments holds any SOAP fault from the service; Results is only
                ' meaningful when Error is Nothing.
                RaiseEvent fensavo_execute_sql_overviewCompleted(Me, New fensavo_execute_sql_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is boxed into the Object array and serialized as an xsd:int. A value of 42
            ' goes out as the element text 42 after the two company fields.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview_record_no", New Object() {company_id, company_key, record_no})
            ' The DataSet in element 0 is returned directly to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_execute_sql_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer is boxed here just as in the blocking form, so both routes produce
            ' identical requests.
            Return Me.BeginInvoke("fensavo_execute_sql_overview_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_sql_overview_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the request identified by asyncResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards record_no with a Nothing user state.
            Me.fensavo_execute_sql_overview_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' First-use set-up of the completion delegate for this operation.
            If (Me.fensavo_execute_sql_overview_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_overview_record_noOperationCompleted = AddressOf Me.Onfensavo_execute_sql_overview_record_noOperationCompleted
            End If
            ' The three-element array keeps the same order as the blocking and Begin forms of this
            ' operation.
            Me.InvokeAsync("fensavo_execute_sql_overview_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_execute_sql_overview_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the record_no request.
        ''' </summary>
        Private Sub Onfensavo_execute_sql_overview_record_noOperationCompleted(ByVal arg As Object)
            ' Event guard: with no subscribers the reply is not surfaced.
            If (Not (Me.fensavo_execute_sql_overview_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the result, error, cancel flag and user state into the typed arguments for
                ' this operation.
                RaiseEvent fensavo_execute_sql_overview_record_noCompleted(Me, New fensavo_execute_sql_overview_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview_record_no_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_overview_record_no_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' The operation name string must match this method's name character for character,
            ' suffix included, since Invoke looks the metadata up by that name. A name that ends
            ' in another suffix addresses a different operation.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview_record_no_3_0_R", New Object() {company_id, company_key, record_no})
            ' Same DataSet unpacking as the unsuffixed record_no operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_execute_sql_overview_record_no_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts this suffixed operation asynchronously. The End method must be the one with
            ' the same suffix.
            Return Me.BeginInvoke("fensavo_execute_sql_overview_record_no_3_0_R", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_sql_overview_record_no_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the reply for the suffixed request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_no_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' No user state is attached to this call.
            Me.fensavo_execute_sql_overview_record_no_3_0_RAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_no_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Each suffixed variant keeps its own delegate field, separate from the unsuffixed
            ' one.
            If (Me.fensavo_execute_sql_overview_record_no_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_overview_record_no_3_0_ROperationCompleted = AddressOf Me.Onfensavo_execute_sql_overview_record_no_3_0_ROperationCompleted
            End If
            ' Same argument layout as the other record_no operations, with only the operation name
            ' differing.
            Me.InvokeAsync("fensavo_execute_sql_overview_record_no_3_0_R", New Object() {company_id, company_key, record_no}, Me.fensavo_execute_sql_overview_record_no_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base completion record into this variant's Completed event.
        ''' </summary>
        Private Sub Onfensavo_execute_sql_overview_record_no_3_0_ROperationCompleted(ByVal arg As Object)
            ' Returns quietly when nothing listens.
            If (Not (Me.fensavo_execute_sql_overview_record_no_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the value given to the four-argument Async overload, or Nothing for
                ' the short one.
                RaiseEvent fensavo_execute_sql_overview_record_no_3_0_RCompleted(Me, New fensavo_execute_sql_overview_record_no_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview_record_no_3_0_T", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_overview_record_no_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' A separate service operation with the same argument list as the two record_no
            ' operations above; only the name string selects which one the service runs.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, record_no})
            ' Returns the DataSet the service built for this variant.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_execute_sql_overview_record_no_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the IAsyncResult identifies the request for the End call.
            Return Me.BeginInvoke("fensavo_execute_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_sql_overview_record_no_3_0_T(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault recorded for this request, otherwise returns the reply values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_no_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with Nothing as the user state.
            Me.fensavo_execute_sql_overview_record_no_3_0_TAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_record_no_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' One delegate per operation, created on first use.
            If (Me.fensavo_execute_sql_overview_record_no_3_0_TOperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_overview_record_no_3_0_TOperationCompleted = AddressOf Me.Onfensavo_execute_sql_overview_record_no_3_0_TOperationCompleted
            End If
            ' Queues the request; completion is reported through the captured context.
            Me.InvokeAsync("fensavo_execute_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, record_no}, Me.fensavo_execute_sql_overview_record_no_3_0_TOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for this variant's completion.
        ''' </summary>
        Private Sub Onfensavo_execute_sql_overview_record_no_3_0_TOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_execute_sql_overview_record_no_3_0_TCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments give handlers this variant's result.
                RaiseEvent fensavo_execute_sql_overview_record_no_3_0_TCompleted(Me, New fensavo_execute_sql_overview_record_no_3_0_TCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_overview_text", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_overview_text(ByVal company_id As String, ByVal company_key As String, ByVal query As String, ByVal datasource As String) As System.Data.DataSet
            ' Four arguments go out in the order company_id, company_key, query, datasource.
            ' Swapping query and datasource would still serialize, since both are strings, but the
            ' service would receive each value under the other's element.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_overview_text", New Object() {company_id, company_key, query, datasource})
            ' The reply DataSet is returned as received.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_execute_sql_overview_text(ByVal company_id As String, ByVal company_key As String, ByVal query As String, ByVal datasource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four-element argument array.
            Return Me.BeginInvoke("fensavo_execute_sql_overview_text", New Object() {company_id, company_key, query, datasource}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_execute_sql_overview_text(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the text-query request and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal query As String, ByVal datasource As String)
            ' Forwards query and datasource with Nothing as the user state.
            Me.fensavo_execute_sql_overview_textAsync(company_id, company_key, query, datasource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_execute_sql_overview_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal query As String, ByVal datasource As String, ByVal userState As Object)
            ' Set-up of the shared delegate on the first Async call.
            If (Me.fensavo_execute_sql_overview_textOperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_overview_textOperationCompleted = AddressOf Me.Onfensavo_execute_sql_overview_textOperationCompleted
            End If
            ' The order must match the blocking call for the same reason given there.
            Me.InvokeAsync("fensavo_execute_sql_overview_text", New Object() {company_id, company_key, query, datasource}, Me.fensavo_execute_sql_overview_textOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the text-query request.
        ''' </summary>
        Private Sub Onfensavo_execute_sql_overview_textOperationCompleted(ByVal arg As Object)
            ' Guard against raising with no subscribers.
            If (Not (Me.fensavo_execute_sql_overview_textCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four completion parts to the typed arguments.
                RaiseEvent fensavo_execute_sql_overview_textCompleted(Me, New fensavo_execute_sql_overview_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_sql_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String) As System.Data.DataSet
            ' Five strings are sent: the two company fields, the username, the query text and a
            ' name. The service's reply to the save comes back as a DataSet rather than a status
            ' code.
            Dim results() As Object = Me.Invoke("fensavo_save_sql_overview", New Object() {company_id, company_key, username, sql_query, name})
            ' Returns whatever DataSet the service sends for the save.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same five-element argument array.
            Return Me.BeginInvoke("fensavo_save_sql_overview", New Object() {company_id, company_key, username, sql_query, name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_sql_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and returns the save reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String)
            ' Short form with no user state.
            Me.fensavo_save_sql_overviewAsync(company_id, company_key, username, sql_query, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal userState As Object)
            ' Delegate field for the save operation, created once.
            If (Me.fensavo_save_sql_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_save_sql_overviewOperationCompleted = AddressOf Me.Onfensavo_save_sql_overviewOperationCompleted
            End If
            ' Argument order matches the blocking save call.
            Me.InvokeAsync("fensavo_save_sql_overview", New Object() {company_id, company_key, username, sql_query, name}, Me.fensavo_save_sql_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the save operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_save_sql_overviewOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.fensavo_save_sql_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The save result, error, cancel flag and user state go to the typed arguments.
                RaiseEvent fensavo_save_sql_overviewCompleted(Me, New fensavo_save_sql_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sql_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Same fields as the save call plus record_no last. With record_no 7 the array is
            ' company_id, company_key, username, sql_query, name, 7, and the service receives 7 as
            ' the sixth element.
            Dim results() As Object = Me.Invoke("fensavo_update_sql_overview", New Object() {company_id, company_key, username, sql_query, name, record_no})
            ' Returns the DataSet sent back for the update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six-element argument array, the same as in the blocking update.
            Return Me.BeginInvoke("fensavo_update_sql_overview", New Object() {company_id, company_key, username, sql_query, name, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_sql_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the update request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal record_no As Integer)
            ' Forwards all six values with Nothing as the user state.
            Me.fensavo_update_sql_overviewAsync(company_id, company_key, username, sql_query, name, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query As String, ByVal name As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Set-up of the update operation's own delegate on first use.
            If (Me.fensavo_update_sql_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_update_sql_overviewOperationCompleted = AddressOf Me.Onfensavo_update_sql_overviewOperationCompleted
            End If
            ' Queues the update; the reply arrives later through the Completed event.
            Me.InvokeAsync("fensavo_update_sql_overview", New Object() {company_id, company_key, username, sql_query, name, record_no}, Me.fensavo_update_sql_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update request.
        ''' </summary>
        Private Sub Onfensavo_update_sql_overviewOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_update_sql_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the update outcome to subscribers.
                RaiseEvent fensavo_update_sql_overviewCompleted(Me, New fensavo_update_sql_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sql_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Sends the company fields and a username, and receives a DataSet in return.
            Dim results() As Object = Me.Invoke("fensavo_get_sql_overview", New Object() {company_id, company_key, username})
            ' Unpacks the first reply value as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form for the same lookup.
            Return Me.BeginInvoke("fensavo_get_sql_overview", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sql_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the lookup and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Short form with Nothing as the user state.
            Me.fensavo_get_sql_overviewAsync(company_id, company_key, username, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Creates the lookup's delegate once.
            If (Me.fensavo_get_sql_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_sql_overviewOperationCompleted = AddressOf Me.Onfensavo_get_sql_overviewOperationCompleted
            End If
            ' Queues the lookup; the result comes back through the Completed event.
            Me.InvokeAsync("fensavo_get_sql_overview", New Object() {company_id, company_key, username}, Me.fensavo_get_sql_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the lookup request.
        ''' </summary>
        Private Sub Onfensavo_get_sql_overviewOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.fensavo_get_sql_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the lookup outcome to subscribers.
                RaiseEvent fensavo_get_sql_overviewCompleted(Me, New fensavo_get_sql_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_sql_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Sends username and record_no after the company fields. Its reply, like the others in
            ' this class, is read as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_delete_sql_overview", New Object() {company_id, company_key, username, record_no})
            ' Returns the DataSet sent back for the delete.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_sql_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four-element argument array.
            Return Me.BeginInvoke("fensavo_delete_sql_overview", New Object() {company_id, company_key, username, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_sql_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the delete request and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer)
            ' Forwards to the overload that takes a user state, passing Nothing. That overload
            ' lazily creates the delegate and queues the call in the same way as the other
            ' operations.
            Me.fensavo_delete_sql_overviewAsync(company_id, company_key, username, record_no, Nothing)
        End Sub
        
    End Class
    
End Namespace
