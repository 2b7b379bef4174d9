' Client-side SOAP proxy members that call operations of a remote web service over HTTP, relying
' on SoapHttpClientProtocol for transport, XML serialization and fault handling. Most operations
' appear in four call styles that share one wire operation name: a blocking call, a Begin/End
' pair, event-based Async overloads, and a private handler that turns the base class's completion
' into a typed Completed event. Arguments travel as a positional Object array whose order must
' match the parameter list of the attributed blocking method. The reply's first element is cast to
' a DataSet, or to a String for the one operation that returns text. The event style caches one
' completion delegate per operation on the proxy instance and reuses it for later calls.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_smartgrid_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_attention_get_smartgrid_data(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' The base class uses this name string to find this method's SOAP attribute and parameter
        ' metadata, so it must equal the method's own name; renaming only one of them breaks the
        ' call at run time. The call blocks until the HTTP response arrives, and a SOAP fault from
        ' the server is thrown here as a SoapException rather than returned.
        Dim results() As Object = Me.Invoke("fensavo_attention_get_smartgrid_data", New Object() {company_id, company_key})
        ' A wrapped literal reply is deserialized into an Object array with the return value at
        ' index 0. An absent result element leaves Nothing there, which CType passes through as a
        ' Nothing DataSet, so callers should test for it; a value of another type raises
        ' InvalidCastException.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_attention_get_smartgrid_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only Endfensavo_attention_get_smartgrid_data with the IAsyncResult returned here gives
        ' the result or rethrows the fault. callback and asyncState are handed through to the base
        ' class unchanged.
        Return Me.BeginInvoke("fensavo_attention_get_smartgrid_data", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_attention_get_smartgrid_data(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' If the request started by the Begin method has not finished, EndInvoke blocks the
        ' calling thread until it does, then hands back the deserialized reply values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form, so both paths yield the same DataSet, or Nothing, for
        ' the same reply.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_attention_get_smartgrid_dataAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with a Nothing userState, so completions of calls made through this overload
        ' carry no caller token and cannot be told apart by UserState in the Completed handler.
        Me.fensavo_attention_get_smartgrid_dataAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_attention_get_smartgrid_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous call and kept in a field
        ' for the life of this proxy instance; later calls reuse it and allocate no new delegate.
        If (Me.fensavo_attention_get_smartgrid_dataOperationCompleted Is Nothing) Then
            Me.fensavo_attention_get_smartgrid_dataOperationCompleted = AddressOf Me.Onfensavo_attention_get_smartgrid_dataOperationCompleted
        End If
        ' InvokeAsync returns at once and later calls the cached delegate with an
        ' InvokeCompletedEventArgs. The base class captures the caller's synchronization context,
        ' so in a UI application the completion comes back on the thread that started the call.
        ' Server and transport failures reach the caller through the completion arguments, not as
        ' exceptions from this line.
        Me.InvokeAsync("fensavo_attention_get_smartgrid_data", New Object() {company_id, company_key}, Me.fensavo_attention_get_smartgrid_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes a call started by the Async overloads; arg is typed as
    ''' Object because the delegate has the SendOrPostCallback shape that InvokeAsync takes.
    ''' </summary>
    Private Sub Onfensavo_attention_get_smartgrid_dataOperationCompleted(ByVal arg As Object)
        ' Reads the hidden backing field that Visual Basic generates for the Completed event; with
        ' no subscriber the reply, including any error it carries, is dropped without notice.
        If (Not (Me.fensavo_attention_get_smartgrid_dataCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is what makes this
            ' narrowing cast hold.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed into the operation's own typed
            ' arguments so subscribers can read the DataSet without handling the raw Object array;
            ' sender is this proxy instance.
            RaiseEvent fensavo_attention_get_smartgrid_dataCompleted(Me, New fensavo_attention_get_smartgrid_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sql_query_link_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_sql_query_link_list(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' Same blocking pattern with just the two company arguments, so the array has two elements
        ' in the same order as the parameters.
        Dim results() As Object = Me.Invoke("fensavo_get_sql_query_link_list", New Object() {company_id, company_key})
        ' Index 0 holds the return value; a Nothing result becomes a Nothing DataSet.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_sql_query_link_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs when the response has been read, possibly on a worker thread rather
        ' than the caller's, so code there should call the End method and marshal any UI work
        ' itself.
        Return Me.BeginInvoke("fensavo_get_sql_query_link_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_sql_query_link_list(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the request begun above has completed if the callback has not yet fired.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Identical conversion to the blocking form of this operation.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sql_query_link_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Supplies Nothing as userState; use the other overload when several requests may be
        ' outstanding and the handler must tell them apart.
        Me.fensavo_get_sql_query_link_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sql_query_link_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Each operation owns its own delegate field, so wiring up one operation's completion
        ' never touches another's.
        If (Me.fensavo_get_sql_query_link_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_sql_query_link_listOperationCompleted = AddressOf Me.Onfensavo_get_sql_query_link_listOperationCompleted
        End If
        ' The name string selects the SOAP metadata while the delegate argument decides which
        ' handler, and so which Completed event, receives the outcome; both must refer to the same
        ' operation.
        Me.InvokeAsync("fensavo_get_sql_query_link_list", New Object() {company_id, company_key}, Me.fensavo_get_sql_query_link_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the captured synchronization context once the list request has finished, failed
    ''' or been cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_sql_query_link_listOperationCompleted(ByVal arg As Object)
        ' Skips even the cast when no handler is attached, so unobserved calls do no extra work on
        ' completion.
        If (Not (Me.fensavo_get_sql_query_link_listCompletedEvent) Is Nothing) Then
            ' The base class's completion record is narrowed to reach its Results array and status
            ' fields.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is handed to subscribers instead of being thrown, so a handler that ignores it
            ' will miss failed requests.
            RaiseEvent fensavo_get_sql_query_link_listCompleted(Me, New fensavo_get_sql_query_link_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_internal_activities_set_deviation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_internal_activities_set_deviation(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal deviation As String) As DataSet
        ' Four values in declared order; record_no is boxed as an Integer and serialized as an XML
        ' int, so 42 is written as the text 42 inside a record_no element of the wrapper.
        Dim results() As Object = Me.Invoke("fensavo_internal_activities_set_deviation", New Object() {company_id, company_key, record_no, deviation})
        ' The result DataSet comes from the same index 0 slot as for the read operations.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_internal_activities_set_deviation(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal deviation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-element array as the blocking call, so Begin and blocking forms send
        ' identical requests.
        Return Me.BeginInvoke("fensavo_internal_activities_set_deviation", New Object() {company_id, company_key, record_no, deviation}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_internal_activities_set_deviation(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' A fault raised while the request ran surfaces as an exception from this EndInvoke call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Cast shared with the blocking form.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_internal_activities_set_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal deviation As String)
        ' Forwards the four values with a Nothing userState.
        Me.fensavo_internal_activities_set_deviationAsync(company_id, company_key, record_no, deviation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_internal_activities_set_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal deviation As String, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate, reused by every later
        ' call on the instance.
        If (Me.fensavo_internal_activities_set_deviationOperationCompleted Is Nothing) Then
            Me.fensavo_internal_activities_set_deviationOperationCompleted = AddressOf Me.Onfensavo_internal_activities_set_deviationOperationCompleted
        End If
        ' The argument order here must stay in step with the blocking method's parameters, since
        ' values are matched to XML elements by position.
        Me.InvokeAsync("fensavo_internal_activities_set_deviation", New Object() {company_id, company_key, record_no, deviation}, Me.fensavo_internal_activities_set_deviationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the deviation request.
    ''' </summary>
    Private Sub Onfensavo_internal_activities_set_deviationOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completion, including any error, is ignored.
        If (Not (Me.fensavo_internal_activities_set_deviationCompletedEvent) Is Nothing) Then
            ' Narrows the completion record to reach Results and the status flags.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the reply array and status wrapped in the operation's typed
            ' arguments.
            RaiseEvent fensavo_internal_activities_set_deviationCompleted(Me, New fensavo_internal_activities_set_deviationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_userdefined_attention_sql_resu" &  _
        "lt", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_userdefined_attention_sql_result(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer) As DataSet
        ' slide_id travels as the third element; the name string must match this method for the
        ' base class to find its split SOAP action, which is joined into one string at compile
        ' time.
        Dim results() As Object = Me.Invoke("fensavo_get_userdefined_attention_sql_result", New Object() {company_id, company_key, slide_id})
        ' Returns Nothing when the reply has no result element.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_userdefined_attention_sql_result(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the same three values as the blocking call for the asynchronous request.
        Return Me.BeginInvoke("fensavo_get_userdefined_attention_sql_result", New Object() {company_id, company_key, slide_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_userdefined_attention_sql_result(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the reply arrives if the request is still running.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking form.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_userdefined_attention_sql_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer)
        ' Nothing userState: completions of this overload cannot be matched to a caller token.
        Me.fensavo_get_userdefined_attention_sql_resultAsync(company_id, company_key, slide_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_userdefined_attention_sql_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal userState As Object)
        ' The delegate is cached on first use and reused thereafter.
        If (Me.fensavo_get_userdefined_attention_sql_resultOperationCompleted Is Nothing) Then
            Me.fensavo_get_userdefined_attention_sql_resultOperationCompleted = AddressOf Me.Onfensavo_get_userdefined_attention_sql_resultOperationCompleted
        End If
        ' Returns at once; the outcome reaches the Completed event through the cached delegate.
        Me.InvokeAsync("fensavo_get_userdefined_attention_sql_result", New Object() {company_id, company_key, slide_id}, Me.fensavo_get_userdefined_attention_sql_resultOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion into this operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_get_userdefined_attention_sql_resultOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.fensavo_get_userdefined_attention_sql_resultCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged alongside Results.
            RaiseEvent fensavo_get_userdefined_attention_sql_resultCompleted(Me, New fensavo_get_userdefined_attention_sql_resultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_user_defined_sql", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As DataSet
        ' record_no travels as the third element and is serialized as an XML int.
        Dim results() As Object = Me.Invoke("fensavo_get_user_defined_sql", New Object() {company_id, company_key, record_no})
        ' Nothing when the reply carries no result element.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking form.
        Return Me.BeginInvoke("fensavo_get_user_defined_sql", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_user_defined_sql(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Rethrows any failure of the request begun by the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Shared DataSet conversion.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_user_defined_sqlAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The first call stores the handler delegate; later calls skip this assignment.
        If (Me.fensavo_get_user_defined_sqlOperationCompleted Is Nothing) Then
            Me.fensavo_get_user_defined_sqlOperationCompleted = AddressOf Me.Onfensavo_get_user_defined_sqlOperationCompleted
        End If
        ' Outcome is reported through the cached delegate rather than returned.
        Me.InvokeAsync("fensavo_get_user_defined_sql", New Object() {company_id, company_key, record_no}, Me.fensavo_get_user_defined_sqlOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_user_defined_sqlOperationCompleted(ByVal arg As Object)
        ' Unsubscribed completions are discarded, errors included.
        If (Not (Me.fensavo_get_user_defined_sqlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed Completed event with the reply and status values.
            RaiseEvent fensavo_get_user_defined_sqlCompleted(Me, New fensavo_get_user_defined_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_user_defined_sql", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String) As DataSet
        ' Six values matched by position to the parameters; description, sql_query and query_type
        ' are all Strings, so swapping any two still compiles yet sends each text under the wrong
        ' element name.
        Dim results() As Object = Me.Invoke("fensavo_update_user_defined_sql", New Object() {company_id, company_key, record_no, description, sql_query, query_type})
        ' The updated result, or Nothing, comes from index 0.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must list the six values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_update_user_defined_sql", New Object() {company_id, company_key, record_no, description, sql_query, query_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_user_defined_sql(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the update request finishes and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String)
        ' Forwards all six values with a Nothing userState.
        Me.fensavo_update_user_defined_sqlAsync(company_id, company_key, record_no, description, sql_query, query_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal userState As Object)
        ' One delegate per proxy instance for this operation, created lazily.
        If (Me.fensavo_update_user_defined_sqlOperationCompleted Is Nothing) Then
            Me.fensavo_update_user_defined_sqlOperationCompleted = AddressOf Me.Onfensavo_update_user_defined_sqlOperationCompleted
        End If
        ' The six-element array must follow the blocking method's parameter order, because
        ' serialization is positional.
        Me.InvokeAsync("fensavo_update_user_defined_sql", New Object() {company_id, company_key, record_no, description, sql_query, query_type}, Me.fensavo_update_user_defined_sqlOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_user_defined_sqlOperationCompleted(ByVal arg As Object)
        ' No handler attached means nothing happens on completion.
        If (Not (Me.fensavo_update_user_defined_sqlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the reply and status wrapped in typed arguments.
            RaiseEvent fensavo_update_user_defined_sqlCompleted(Me, New fensavo_update_user_defined_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_user_defined_sql", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String) As DataSet
        ' Unlike the update call there is no record_no, so the array has five elements beginning
        ' with the two company values.
        Dim results() As Object = Me.Invoke("fensavo_create_user_defined_sql", New Object() {company_id, company_key, description, sql_query, query_type})
        ' A create reply is read from index 0 like the others.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_create_user_defined_sql", New Object() {company_id, company_key, description, sql_query, query_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_user_defined_sql(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Shared DataSet conversion.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String)
        ' Forwards the five values with a Nothing userState.
        Me.fensavo_create_user_defined_sqlAsync(company_id, company_key, description, sql_query, query_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal userState As Object)
        If (Me.fensavo_create_user_defined_sqlOperationCompleted Is Nothing) Then
            Me.fensavo_create_user_defined_sqlOperationCompleted = AddressOf Me.Onfensavo_create_user_defined_sqlOperationCompleted
        End If
        ' Returns at once; the create outcome arrives through the Completed event.
        Me.InvokeAsync("fensavo_create_user_defined_sql", New Object() {company_id, company_key, description, sql_query, query_type}, Me.fensavo_create_user_defined_sqlOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_user_defined_sqlOperationCompleted(ByVal arg As Object)
        ' Ignores completion when nobody listens.
        If (Not (Me.fensavo_create_user_defined_sqlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState to subscribers.
            RaiseEvent fensavo_create_user_defined_sqlCompleted(Me, New fensavo_create_user_defined_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_translation_level", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_translation_level(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' Takes only the two company values; the reply is a DataSet like most operations here.
        Dim results() As Object = Me.Invoke("fensavo_check_translation_level", New Object() {company_id, company_key})
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_check_translation_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element array as the blocking call.
        Return Me.BeginInvoke("fensavo_check_translation_level", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_check_translation_level(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks if the request is still running.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_translation_levelAsync(ByVal company_id As String, ByVal company_key As String)
        ' Nothing userState.
        Me.fensavo_check_translation_levelAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_translation_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy delegate creation, once per proxy instance.
        If (Me.fensavo_check_translation_levelOperationCompleted Is Nothing) Then
            Me.fensavo_check_translation_levelOperationCompleted = AddressOf Me.Onfensavo_check_translation_levelOperationCompleted
        End If
        ' Outcome arrives through the cached delegate.
        Me.InvokeAsync("fensavo_check_translation_level", New Object() {company_id, company_key}, Me.fensavo_check_translation_levelOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_check_translation_levelOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_check_translation_levelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed Completed event for this check.
            RaiseEvent fensavo_check_translation_levelCompleted(Me, New fensavo_check_translation_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_sys_db_changes_level", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_sys_db_changes_level(ByVal company_id As String, ByVal company_key As String) As DataSet
        ' Two-argument blocking call returning a DataSet from index 0.
        Dim results() As Object = Me.Invoke("fensavo_check_sys_db_changes_level", New Object() {company_id, company_key})
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_check_sys_db_changes_level(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the same two-value request asynchronously.
        Return Me.BeginInvoke("fensavo_check_sys_db_changes_level", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_check_sys_db_changes_level(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Rethrows any failure of the request started above.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_sys_db_changes_levelAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_check_sys_db_changes_levelAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_sys_db_changes_levelAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates this operation's delegate on first use only.
        If (Me.fensavo_check_sys_db_changes_levelOperationCompleted Is Nothing) Then
            Me.fensavo_check_sys_db_changes_levelOperationCompleted = AddressOf Me.Onfensavo_check_sys_db_changes_levelOperationCompleted
        End If
        ' Completion goes through the cached delegate to the Completed event.
        Me.InvokeAsync("fensavo_check_sys_db_changes_level", New Object() {company_id, company_key}, Me.fensavo_check_sys_db_changes_levelOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_check_sys_db_changes_levelOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_check_sys_db_changes_levelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps reply and status for subscribers.
            RaiseEvent fensavo_check_sys_db_changes_levelCompleted(Me, New fensavo_check_sys_db_changes_levelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_delete_daytype", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_check_delete_daytype(ByVal company_id As String, ByVal company_key As String, ByVal day_type As Integer) As String
        ' The one operation here whose reply is text; day_type is sent as an XML int in third
        ' position.
        Dim results() As Object = Me.Invoke("fensavo_check_delete_daytype", New Object() {company_id, company_key, day_type})
        ' Converting Object to String goes through the Visual Basic runtime conversion, so a
        ' missing result yields Nothing rather than an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_check_delete_daytype(ByVal company_id As String, ByVal company_key As String, ByVal day_type As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking call.
        Return Me.BeginInvoke("fensavo_check_delete_daytype", New Object() {company_id, company_key, day_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_check_delete_daytype(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the check finishes and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same String conversion as the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_delete_daytypeAsync(ByVal company_id As String, ByVal company_key As String, ByVal day_type As Integer)
        ' Forwards with a Nothing userState.
        Me.fensavo_check_delete_daytypeAsync(company_id, company_key, day_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_delete_daytypeAsync(ByVal company_id As String, ByVal company_key As String, ByVal day_type As Integer, ByVal userState As Object)
        ' Delegate cached on first use.
        If (Me.fensavo_check_delete_daytypeOperationCompleted Is Nothing) Then
            Me.fensavo_check_delete_daytypeOperationCompleted = AddressOf Me.Onfensavo_check_delete_daytypeOperationCompleted
        End If
        ' Outcome reaches the Completed event through the cached delegate.
        Me.InvokeAsync("fensavo_check_delete_daytype", New Object() {company_id, company_key, day_type}, Me.fensavo_check_delete_daytypeOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_check_delete_daytypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_check_delete_daytypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the String reply alongside error and status.
            RaiseEvent fensavo_check_delete_daytypeCompleted(Me, New fensavo_check_delete_daytypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_assembly_started_orders_instr" &  _
        "uctions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_assembly_started_orders_instructions(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal order_no As String, ByVal description As String, ByVal opc_item As Integer, ByVal value As String, ByVal file_record_no As Integer, ByVal action_item As String, ByVal action_type As String, ByVal action_order As Integer, ByVal pdf_zoom As Single, ByVal pdf_vertical_scroll As Single, ByVal pdf_horizontal_scroll As Single) As DataSet
        ' Fifteen values matched by position; adjacent Strings, Integers and the three Single
        ' scroll and zoom values mean a misordered array still compiles yet sends values under the
        ' wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_update_assembly_started_orders_instructions", New Object() {company_id, company_key, record_no, machine_id, order_no, description, opc_item, value, file_record_no, action_item, action_type, action_order, pdf_zoom, pdf_vertical_scroll, pdf_horizontal_scroll})
        ' Reply DataSet, or Nothing, from index 0.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_assembly_started_orders_instructions(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal order_no As String, ByVal description As String, ByVal opc_item As Integer, ByVal value As String, ByVal file_record_no As Integer, ByVal action_item As String, ByVal action_type As String, ByVal action_order As Integer, ByVal pdf_zoom As Single, ByVal pdf_vertical_scroll As Single, ByVal pdf_horizontal_scroll As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must list the fifteen values in exactly the blocking method's order.
        Return Me.BeginInvoke("fensavo_update_assembly_started_orders_instructions", New Object() {company_id, company_key, record_no, machine_id, order_no, description, opc_item, value, file_record_no, action_item, action_type, action_order, pdf_zoom, pdf_vertical_scroll, pdf_horizontal_scroll}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_assembly_started_orders_instructions(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until the update finishes and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Shared DataSet conversion.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_assembly_started_orders_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal order_no As String, ByVal description As String, ByVal opc_item As Integer, ByVal value As String, ByVal file_record_no As Integer, ByVal action_item As String, ByVal action_type As String, ByVal action_order As Integer, ByVal pdf_zoom As Single, ByVal pdf_vertical_scroll As Single, ByVal pdf_horizontal_scroll As Single)
        ' Forwards all fifteen values with a Nothing userState, so completions cannot be matched
        ' to a caller token.
        Me.fensavo_update_assembly_started_orders_instructionsAsync(company_id, company_key, record_no, machine_id, order_no, description, opc_item, value, file_record_no, action_item, action_type, action_order, pdf_zoom, pdf_vertical_scroll, pdf_horizontal_scroll, Nothing)
    End Sub
    
End Class
