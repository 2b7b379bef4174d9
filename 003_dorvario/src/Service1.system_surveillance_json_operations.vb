' Wraps calls to a SOAP web service so that each remote operation can be made from .NET code in up
' to three styles: a blocking call through Invoke, a Begin/End pair built on IAsyncResult, and an
' event-based Async form whose result arrives through a Completed event. In every style the
' arguments are packed into an object array in the same fixed order as the wire parameters. The
' operation name string passed to the base class selects the attributed proxy method whose SOAP
' metadata drives serialization. Each Async form lazily creates and caches one callback delegate
' per operation, which sends the finished call to a private handler that turns the library's
' InvokeCompletedEventArgs into the operation's own event arguments. An End call must receive the
' IAsyncResult returned by the matching Begin call, and an Async result reaches only code attached
' to the Completed event.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the sp_who call and returns at once without waiting for the network. The callback
    ''' runs when the response has arrived, and asyncState can be read back from the returned
    ''' IAsyncResult. Pass that handle to Endsp_who to collect the result.
    ''' </summary>
    Public Function Beginsp_who(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("sp_who", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by Beginsp_who has finished. EndInvoke rethrows any transport
    ''' error or SOAP fault here, not in the Begin call, so error handling belongs around this call.
    ''' </summary>
    Public Function Endsp_who(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the result array is the operation's return value. CType lets Nothing
        ' through, so a reply without a DataSet reaches the caller as Nothing rather than raising
        ' an error.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as the user state. Handlers of the Completed event then have no token to tell
    ''' overlapping sp_who calls apart.
    ''' </summary>
    Public Overloads Sub sp_whoAsync(ByVal company_id As String, ByVal company_key As String)
        Me.sp_whoAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub sp_whoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on first use and cached in the field, so later calls reuse the
        ' same callback instead of allocating a new one each time.
        If (Me.sp_whoOperationCompleted Is Nothing) Then
            Me.sp_whoOperationCompleted = AddressOf Me.Onsp_whoOperationCompleted
        End If
        ' InvokeAsync returns immediately. Its completion callback is posted through the
        ' synchronization context that was current when the call started, so a call made from a UI
        ' thread raises sp_whoCompleted on that UI thread.
        Me.InvokeAsync("sp_who", New Object() {company_id, company_key}, Me.sp_whoOperationCompleted, userState)
    End Sub

    Private Sub Onsp_whoOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, no event arguments are built and the outcome of the call is
        ' discarded, including any exception.
        If (Not (Me.sp_whoCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that InvokeAsync hands to its callback. Its
            ' Results array, Error, Cancelled flag and UserState are passed unchanged to the
            ' operation-specific arguments, which read the return value from Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent sp_whoCompleted(Me, New sp_whoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal with wrapped parameters means the request body is one element named after
    ''' the operation, with company_id, company_key, application and json_data as child elements in
    ''' that order. Renaming or reordering the parameters therefore changes the message the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_system_surveillance_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_system_surveillance_data(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal json_data As String) As FensavoReturnData
        ' Blocks the calling thread for the whole round trip. A SOAP fault from the server
        ' surfaces here as an exception, not as a returned FensavoReturnData.
        Dim results() As Object = Me.Invoke("fensavo_save_system_surveillance_data", New Object() {company_id, company_key, application, json_data})
        ' The server's reply is deserialized into FensavoReturnData before it is cast. Nothing is
        ' returned if the response element was empty.
        Return CType(results(0),FensavoReturnData)
    End Function

    ''' <summary>
    ''' Sends the same four values in the same order as the blocking form. Finish the call with
    ''' Endfensavo_save_system_surveillance_data.
    ''' </summary>
    Public Function Beginfensavo_save_system_surveillance_data(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_system_surveillance_data", New Object() {company_id, company_key, application, json_data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes the handle from Beginfensavo_save_system_surveillance_data, waits for completion if
    ''' needed, and rethrows a fault raised during the call.
    ''' </summary>
    Public Function Endfensavo_save_system_surveillance_data(ByVal asyncResult As System.IAsyncResult) As FensavoReturnData
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),FensavoReturnData)
    End Function

    ''' <summary>
    ''' Forwards to the five-argument overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_save_system_surveillance_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal json_data As String)
        Me.fensavo_save_system_surveillance_dataAsync(company_id, company_key, application, json_data, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_system_surveillance_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal json_data As String, ByVal userState As Object)
        ' The delegate is cached in the field on first use. Every later call routes its completion
        ' through Onfensavo_save_system_surveillance_dataOperationCompleted.
        If (Me.fensavo_save_system_surveillance_dataOperationCompleted Is Nothing) Then
            Me.fensavo_save_system_surveillance_dataOperationCompleted = AddressOf Me.Onfensavo_save_system_surveillance_dataOperationCompleted
        End If
        ' The array layout matches the blocking and Begin forms, so all three send identical
        ' requests for the same arguments.
        Me.InvokeAsync("fensavo_save_system_surveillance_data", New Object() {company_id, company_key, application, json_data}, Me.fensavo_save_system_surveillance_dataOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_system_surveillance_dataOperationCompleted(ByVal arg As Object)
        ' Without a handler the returned FensavoReturnData, and any error, are lost.
        If (Not (Me.fensavo_save_system_surveillance_dataCompletedEvent) Is Nothing) Then
            ' The cast is valid because this handler is registered only as the InvokeAsync
            ' callback, which always passes InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_system_surveillance_dataCompleted(Me, New fensavo_save_system_surveillance_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI is split with &amp; across two source lines only for length. The pieces join
    ''' into one attribute value, so an edit must keep the split text contiguous, or the action
    ''' header will no longer match the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_system_surveillance_data_by_dicti"& _ 
        "onary", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_system_surveillance_data_by_dictionary(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal ds As System.Data.DataSet) As FensavoReturnData
        ' The DataSet is written into the request body as XML through the DataSet's own
        ' serialization, so the message grows with the number of rows and tables it holds.
        Dim results() As Object = Me.Invoke("fensavo_save_system_surveillance_data_by_dictionary", New Object() {company_id, company_key, application, ds})
        Return CType(results(0),FensavoReturnData)
    End Function

    ''' <summary>
    ''' Begin form of the DataSet upload. The DataSet object is referenced from the argument array
    ''' until serialization, so changing it before the request is sent may change what is sent.
    ''' </summary>
    Public Function Beginfensavo_save_system_surveillance_data_by_dictionary(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_system_surveillance_data_by_dictionary", New Object() {company_id, company_key, application, ds}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for and returns the result of the matching Begin call. Any fault from the server is
    ''' thrown from here.
    ''' </summary>
    Public Function Endfensavo_save_system_surveillance_data_by_dictionary(ByVal asyncResult As System.IAsyncResult) As FensavoReturnData
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),FensavoReturnData)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state, so handlers cannot tell concurrent uploads apart.
    ''' </summary>
    Public Overloads Sub fensavo_save_system_surveillance_data_by_dictionaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal ds As System.Data.DataSet)
        Me.fensavo_save_system_surveillance_data_by_dictionaryAsync(company_id, company_key, application, ds, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_system_surveillance_data_by_dictionaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal application As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Lazy creation of the cached completion delegate, which is shared by every Async call of
        ' this operation.
        If (Me.fensavo_save_system_surveillance_data_by_dictionaryOperationCompleted Is Nothing) Then
            Me.fensavo_save_system_surveillance_data_by_dictionaryOperationCompleted = AddressOf Me.Onfensavo_save_system_surveillance_data_by_dictionaryOperationCompleted
        End If
        ' Sends the same four-element array as the blocking form. The result arrives only through
        ' fensavo_save_system_surveillance_data_by_dictionaryCompleted.
        Me.InvokeAsync("fensavo_save_system_surveillance_data_by_dictionary", New Object() {company_id, company_key, application, ds}, Me.fensavo_save_system_surveillance_data_by_dictionaryOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_system_surveillance_data_by_dictionaryOperationCompleted(ByVal arg As Object)
        ' Skips the event, and with it the result and any error, when no handler is attached.
        If (Not (Me.fensavo_save_system_surveillance_data_by_dictionaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState from the library's event arguments are
            ' passed to the operation-specific arguments, which expose the FensavoReturnData.
            RaiseEvent fensavo_save_system_surveillance_data_by_dictionaryCompleted(Me, New fensavo_save_system_surveillance_data_by_dictionaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped call with three string parameters. The server answers with a single
    ''' Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/pelrobex_test_surveillance_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function pelrobex_test_surveillance_data(ByVal company_id As String, ByVal company_key As String, ByVal json_data As String) As Boolean
        Dim results() As Object = Me.Invoke("pelrobex_test_surveillance_data", New Object() {company_id, company_key, json_data})
        ' Element 0 holds the deserialized Boolean reply. A SOAP fault throws before this line is
        ' reached.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Despite its prefix, this starts the pelrobex_test_surveillance_data operation with the same
    ''' three arguments as the blocking form. Finish it with Endjbm_test_surveillance_data.
    ''' </summary>
    Public Function Beginjbm_test_surveillance_data(ByVal company_id As String, ByVal company_key As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("pelrobex_test_surveillance_data", New Object() {company_id, company_key, json_data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes a call begun by Beginjbm_test_surveillance_data and returns element 0 as a
    ''' Boolean. Errors are rethrown here.
    ''' </summary>
    Public Function Endjbm_test_surveillance_data(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Supplies Nothing as the user state and forwards to the overload that registers the
    ''' completion delegate.
    ''' </summary>
    Public Overloads Sub pelrobex_test_surveillance_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal json_data As String)
        Me.pelrobex_test_surveillance_dataAsync(company_id, company_key, json_data, Nothing)
    End Sub

    ''' <summary>
    ''' The result is delivered through pelrobex_test_surveillance_dataCompleted. It is raised only if a
    ''' handler is attached.
    ''' </summary>
    Public Overloads Sub pelrobex_test_surveillance_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal json_data As String, ByVal userState As Object)
        If (Me.pelrobex_test_surveillance_dataOperationCompleted Is Nothing) Then
            ' The cached delegate points at Onjbm_test_surveillance_dataOperationCompleted, which
            ' in turn raises pelrobex_test_surveillance_dataCompleted.
            Me.pelrobex_test_surveillance_dataOperationCompleted = AddressOf Me.Onjbm_test_surveillance_dataOperationCompleted
        End If
        ' The operation name must match the attributed blocking method, because the base class
        ' finds the SOAP metadata by that name.
        Me.InvokeAsync("pelrobex_test_surveillance_data", New Object() {company_id, company_key, json_data}, Me.pelrobex_test_surveillance_dataOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the pelrobex operation. The event arguments it builds carry the
    ''' Results array from which the Boolean reply is read.
    ''' </summary>
    Private Sub Onjbm_test_surveillance_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.pelrobex_test_surveillance_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent pelrobex_test_surveillance_dataCompleted(Me, New pelrobex_test_surveillance_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends the sql text to the server unchanged as an ordinary string parameter, after the two
    ''' company values. The reply is a single Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/asynch_SQL_test", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function asynch_SQL_test(ByVal company_id As String, ByVal company_key As String, ByVal sql As String) As Boolean
        ' The three-element array order company_id, company_key, sql must match the parameter
        ' order declared above.
        Dim results() As Object = Me.Invoke("asynch_SQL_test", New Object() {company_id, company_key, sql})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Non-blocking start of asynch_SQL_test. The callback and asyncState behave as in the other
    ''' Begin methods here.
    ''' </summary>
    Public Function Beginasynch_SQL_test(ByVal company_id As String, ByVal company_key As String, ByVal sql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("asynch_SQL_test", New Object() {company_id, company_key, sql}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the Boolean reply of the matching Begin call. Exceptions from the call appear here.
    ''' </summary>
    Public Function Endasynch_SQL_test(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub asynch_SQL_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql As String)
        Me.asynch_SQL_testAsync(company_id, company_key, sql, Nothing)
    End Sub

    Public Overloads Sub asynch_SQL_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql As String, ByVal userState As Object)
        ' The completion delegate is built once and kept for reuse by later calls.
        If (Me.asynch_SQL_testOperationCompleted Is Nothing) Then
            Me.asynch_SQL_testOperationCompleted = AddressOf Me.Onasynch_SQL_testOperationCompleted
        End If
        ' Event-based start. The Boolean result is delivered through asynch_SQL_testCompleted.
        Me.InvokeAsync("asynch_SQL_test", New Object() {company_id, company_key, sql}, Me.asynch_SQL_testOperationCompleted, userState)
    End Sub

    Private Sub Onasynch_SQL_testOperationCompleted(ByVal arg As Object)
        ' The call's outcome is dropped unless a handler is attached to asynch_SQL_testCompleted.
        If (Not (Me.asynch_SQL_testCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent asynch_SQL_testCompleted(Me, New asynch_SQL_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Wrapped literal call that uploads a DataSet along with the two company values and returns a
    ''' Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_synch_box_data_5119", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_synch_box_data_5119(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
        ' The DataSet is serialized into the request body as XML. A large DataSet produces a
        ' correspondingly large message and a longer blocking wait.
        Dim results() As Object = Me.Invoke("fensavo_synch_box_data_5119", New Object() {company_id, company_key, ds})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin form of the DataSet upload. Keep the returned handle for
    ''' Endfensavo_synch_box_data_5119.
    ''' </summary>
    Public Function Beginfensavo_synch_box_data_5119(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_synch_box_data_5119", New Object() {company_id, company_key, ds}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the upload started by the Begin call, rethrows any fault, and returns element 0 as
    ''' a Boolean.
    ''' </summary>
    Public Function Endfensavo_synch_box_data_5119(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_synch_box_data_5119Async(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
        Me.fensavo_synch_box_data_5119Async(company_id, company_key, ds, Nothing)
    End Sub

    Public Overloads Sub fensavo_synch_box_data_5119Async(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Lazy, cached creation of the completion delegate for this operation.
        If (Me.fensavo_synch_box_data_5119OperationCompleted Is Nothing) Then
            Me.fensavo_synch_box_data_5119OperationCompleted = AddressOf Me.Onfensavo_synch_box_data_5119OperationCompleted
        End If
        ' Same three-element array as the blocking form. Completion runs through
        ' Onfensavo_synch_box_data_5119OperationCompleted.
        Me.InvokeAsync("fensavo_synch_box_data_5119", New Object() {company_id, company_key, ds}, Me.fensavo_synch_box_data_5119OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_synch_box_data_5119OperationCompleted(ByVal arg As Object)
        ' Raises fensavo_synch_box_data_5119Completed only when a handler is attached. Otherwise
        ' the result is discarded.
        If (Not (Me.fensavo_synch_box_data_5119CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_synch_box_data_5119Completed(Me, New fensavo_synch_box_data_5119CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the two company values and returns a DataSet from the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_jb_ws_template", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_jb_ws_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_jb_ws_template", New Object() {company_id, company_key})
        ' A reply without a DataSet reaches the caller as Nothing, because CType does not reject
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking start with only the two company values in the array.
    ''' </summary>
    Public Function Beginfensavo_jb_ws_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_jb_ws_template", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the result of the matching Begin call and returns it as a DataSet, which may be
    ''' Nothing.
    ''' </summary>
    Public Function Endfensavo_jb_ws_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_jb_ws_templateAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_jb_ws_templateAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_jb_ws_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_jb_ws_templateOperationCompleted Is Nothing) Then
            Me.fensavo_jb_ws_templateOperationCompleted = AddressOf Me.Onfensavo_jb_ws_templateOperationCompleted
        End If
        ' Event-based start. The DataSet arrives through fensavo_jb_ws_templateCompleted.
        Me.InvokeAsync("fensavo_jb_ws_template", New Object() {company_id, company_key}, Me.fensavo_jb_ws_templateOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_jb_ws_templateOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is attached to fensavo_jb_ws_templateCompleted.
        If (Not (Me.fensavo_jb_ws_templateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_jb_ws_templateCompleted(Me, New fensavo_jb_ws_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Although it returns nothing, the blocking call still waits for the server's response, and a
    ''' SOAP fault still throws here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_execute_json_out", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub fensavo_execute_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
        ' The result array from Invoke is ignored because the operation declares no return value.
        Me.Invoke("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data})
    End Sub

    ''' <summary>
    ''' Starts the five-argument call. The caller must still call Endfensavo_execute_json_out to
    ''' learn whether it failed.
    ''' </summary>
    Public Function Beginfensavo_execute_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Has no result to return. Its role is to wait for completion and rethrow any error from the
    ''' call.
    ''' </summary>
    Public Sub Endfensavo_execute_json_out(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_execute_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
        Me.fensavo_execute_json_outAsync(company_id, company_key, session_id, function_name, json_data, Nothing)
    End Sub

    Public Overloads Sub fensavo_execute_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_execute_json_outOperationCompleted Is Nothing) Then
            Me.fensavo_execute_json_outOperationCompleted = AddressOf Me.Onfensavo_execute_json_outOperationCompleted
        End If
        ' The five values go in the same order as in the blocking form: company_id, company_key,
        ' session_id, function_name and json_data.
        Me.InvokeAsync("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data}, Me.fensavo_execute_json_outOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_execute_json_outOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a failure of this call goes unnoticed, since there is no
        ' return value to inspect.
        If (Not (Me.fensavo_execute_json_outCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no result to carry, so the plain AsyncCompletedEventArgs is used, holding
            ' only the error, the cancel flag and the user state.
            RaiseEvent fensavo_execute_json_outCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same five arguments as fensavo_execute_json_out, but the server's answer comes
    ''' back as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_execute_json", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_json(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String) As System.Data.DataSet
        ' Same five-element array as fensavo_execute_json_out, but element 0 of the reply is read
        ' as a DataSet, which is Nothing if the server sent none.
        Dim results() As Object = Me.Invoke("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of fensavo_execute_json. Pass the returned handle to Endfensavo_execute_json.
    ''' </summary>
    Public Function Beginfensavo_execute_json(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the matching Begin call and returns its DataSet. Faults are rethrown here.
    ''' </summary>
    Public Function Endfensavo_execute_json(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_execute_jsonAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
        Me.fensavo_execute_jsonAsync(company_id, company_key, session_id, function_name, json_data, Nothing)
    End Sub

    Public Overloads Sub fensavo_execute_jsonAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_execute_jsonOperationCompleted Is Nothing) Then
            Me.fensavo_execute_jsonOperationCompleted = AddressOf Me.Onfensavo_execute_jsonOperationCompleted
        End If
        ' Event-based start. The DataSet is delivered through fensavo_execute_jsonCompleted.
        Me.InvokeAsync("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data}, Me.fensavo_execute_jsonOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_execute_jsonOperationCompleted(ByVal arg As Object)
        ' The DataSet result is dropped when no handler is attached.
        If (Not (Me.fensavo_execute_jsonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_execute_jsonCompleted(Me, New fensavo_execute_jsonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Like fensavo_execute_json_out, this returns nothing but still waits for the server's
    ''' response, because OneWay is not set.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_debounce_json_out", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub fensavo_debounce_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String)
        ' Sends four values: company_id, company_key, session_id and debounce_data. The empty
        ' reply is ignored, but errors still throw.
        Me.Invoke("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data})
    End Sub

    ''' <summary>
    ''' Begin form of the four-argument call. Errors become visible only when
    ''' Endfensavo_debounce_json_out is called.
    ''' </summary>
    Public Function Beginfensavo_debounce_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the call to finish and rethrows any error. There is no result to return.
    ''' </summary>
    Public Sub Endfensavo_debounce_json_out(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_debounce_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String)
        Me.fensavo_debounce_json_outAsync(company_id, company_key, session_id, debounce_data, Nothing)
    End Sub

    Public Overloads Sub fensavo_debounce_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal debounce_data As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_debounce_json_outOperationCompleted Is Nothing) Then
            Me.fensavo_debounce_json_outOperationCompleted = AddressOf Me.Onfensavo_debounce_json_outOperationCompleted
        End If
        ' Same four-element array as the blocking form.
        Me.InvokeAsync("fensavo_debounce_json_out", New Object() {company_id, company_key, session_id, debounce_data}, Me.fensavo_debounce_json_outOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_debounce_json_outOperationCompleted(ByVal arg As Object)
        ' Without a handler, nothing reports whether the call failed.
        If (Not (Me.fensavo_debounce_json_outCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with AsyncCompletedEventArgs, because the operation returns no value.
            RaiseEvent fensavo_debounce_json_outCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Five string parameters, the two company values followed by local_server, local_login and
    ''' local_password, sent in this order. The reply is a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_opc_local_settings", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_opc_local_settings(ByVal company_id As String, ByVal company_key As String, ByVal local_server As String, ByVal local_login As String, ByVal local_password As String) As Boolean
        ' The values are placed in the request exactly as given. Nothing here validates or
        ' transforms them.
        Dim results() As Object = Me.Invoke("fensavo_update_opc_local_settings", New Object() {company_id, company_key, local_server, local_login, local_password})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin form of the five-argument update. Collect its Boolean with
    ''' Endfensavo_update_opc_local_settings.
    ''' </summary>
    Public Function Beginfensavo_update_opc_local_settings(ByVal company_id As String, ByVal company_key As String, ByVal local_server As String, ByVal local_login As String, ByVal local_password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_opc_local_settings", New Object() {company_id, company_key, local_server, local_login, local_password}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns element 0 of the reply as a Boolean and rethrows any fault from the call.
    ''' </summary>
    Public Function Endfensavo_update_opc_local_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_opc_local_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal local_server As String, ByVal local_login As String, ByVal local_password As String)
        Me.fensavo_update_opc_local_settingsAsync(company_id, company_key, local_server, local_login, local_password, Nothing)
    End Sub

    Public Overloads Sub fensavo_update_opc_local_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal local_server As String, ByVal local_login As String, ByVal local_password As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_update_opc_local_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_update_opc_local_settingsOperationCompleted = AddressOf Me.Onfensavo_update_opc_local_settingsOperationCompleted
        End If
        ' Event-based start. The Boolean result is delivered through
        ' fensavo_update_opc_local_settingsCompleted.
        Me.InvokeAsync("fensavo_update_opc_local_settings", New Object() {company_id, company_key, local_server, local_login, local_password}, Me.fensavo_update_opc_local_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_update_opc_local_settingsOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is attached.
        If (Not (Me.fensavo_update_opc_local_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_opc_local_settingsCompleted(Me, New fensavo_update_opc_local_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' As with the dictionary upload, the action URI is split across two lines, and the joined
    ''' pieces must still match the server's action name exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_bound_stop_reason_list_sto"& _ 
        "p_group", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_bound_stop_reason_list_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String) As System.Data.DataSet
        ' Five string arguments select the list on the server: the two company values, then
        ' machine_id, application and username. The reply DataSet can be Nothing.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_bound_stop_reason_list_stop_group", New Object() {company_id, company_key, machine_id, application, username})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the same five-argument call. Pass the returned handle to the matching End
    ''' method.
    ''' </summary>
    Public Function Beginfensavo_get_machine_bound_stop_reason_list_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_bound_stop_reason_list_stop_group", New Object() {company_id, company_key, machine_id, application, username}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the call begun above and returns its DataSet, rethrowing any error.
    ''' </summary>
    Public Function Endfensavo_get_machine_bound_stop_reason_list_stop_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String)
        ' Fills in Nothing as the user state and forwards to the overload that takes userState.
        Me.fensavo_get_machine_bound_stop_reason_list_stop_groupAsync(company_id, company_key, machine_id, application, username, Nothing)
    End Sub

End Class
