' Wraps a remote SOAP service as client calls for saving pivot-and-graph layouts and for creating,
' updating, reading and deleting bundle headers and bundle lines. Operations come in up to four
' forms: a blocking call through Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and
' event-based Async overloads that go through InvokeAsync and report back through a private
' completion handler. Every form packs its arguments into an object array in the order the wrapped
' SOAP request expects, and reads the single return value from index 0 of the result array. The
' Async forms share lazily created callback delegates held in per-operation fields, so each
' delegate is built once per instance and reused by later calls.
Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol


#Region "Pivot Plus Pivot Graph"

    ''' <summary>
    ''' Starts the single-record overview lookup without blocking and returns the IAsyncResult that
    ''' must later be passed to the matching End method. The callback runs when the response
    ''' arrives, and asyncState is handed back on that result. The operation name string is how the
    ''' base class locates the SOAP metadata for the call, so it must match the service method name
    ''' exactly.
    ''' </summary>
    Public Function Beginfensavo_get_pivot_plus_pivot_graph_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four values travel in this order: company id, company key, user name, record number.
        ' Swapping two string entries still compiles but changes which request element each value
        ' fills.
        Return Me.BeginInvoke("fensavo_get_pivot_plus_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by the Begin method finishes. A server fault or transport
    ''' failure surfaces here as an exception, not in the Begin call.
    ''' </summary>
    Public Function Endfensavo_get_pivot_plus_pivot_graph_overview_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response has no ByRef values, so the return value is the only entry, at index 0. A
        ' reply that deserializes to Nothing comes back as Nothing, and anything that is not a
        ' DataSet raises InvalidCastException.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload with no user state. It passes Nothing, so the completion event's
    ''' UserState is Nothing and concurrent calls of this operation cannot be told apart by it.
    ''' </summary>
    Public Overloads Sub fensavo_get_pivot_plus_pivot_graph_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer)
        Me.fensavo_get_pivot_plus_pivot_graph_overview_record_noAsync(company_id, company_key, username, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_pivot_plus_pivot_graph_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The callback delegate is created on first use and cached in the field. Repeated Async
        ' calls reuse that one delegate instead of allocating a new one per call.
        If Me.fensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted Is Nothing Then
            Me.fensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted)
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class posts the cached
        ' callback through the synchronization context captured at call time, so in a UI
        ' application the completion handler runs on the thread that started the call.
        Me.InvokeAsync("fensavo_get_pivot_plus_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no}, Me.fensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted(ByVal arg As Object)
        ' Checking the event's backing field first skips building the event arguments when nobody
        ' has subscribed. A call with no handler therefore completes silently, and any error it
        ' carried goes unseen.
        If Me.fensavo_get_pivot_plus_pivot_graph_overview_record_noCompletedEvent IsNot Nothing Then
            ' SendOrPostCallback types its argument as Object. The base class passes an
            ' InvokeCompletedEventArgs here, carrying the result array, the error, the
            ' cancellation flag and the user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged to the
            ' operation-specific event arguments, so a failed call reaches subscribers as a
            ' non-Nothing Error rather than as a thrown exception.
            RaiseEvent fensavo_get_pivot_plus_pivot_graph_overview_record_noCompleted(Me, New fensavo_get_pivot_plus_pivot_graph_overview_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped: the request becomes one element named after the operation, with
    ''' the parameters as its children in declaration order, under the request namespace given here.
    ''' The first string is the SOAPAction sent with the HTTP POST. Renaming a parameter changes the
    ''' XML element its value is sent as.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_update_pivot_plus_pivot_graph_overview_layout", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_pivot_plus_pivot_graph_overview_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal layout_pivot_grid As String, ByVal layout_graph_index As Integer) As System.Data.DataSet
        ' The calling thread waits for the full HTTP round trip, and a SOAP fault from the service
        ' is raised as an exception here. layout_pivot_grid is sent as one string and
        ' layout_graph_index as an integer, and the proxy checks neither.
        Dim results() As Object = Me.Invoke("fensavo_update_pivot_plus_pivot_graph_overview_layout", New Object() {company_id, company_key, record_no, layout_pivot_grid, layout_graph_index})
        ' On a successful save, the result array holds one element, the returned DataSet, at index
        ' 0; it is cast and handed back.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends the same request as the blocking save but returns immediately. The returned
    ''' IAsyncResult is the only handle for fetching the outcome.
    ''' </summary>
    Public Function Beginfensavo_update_pivot_plus_pivot_graph_overview_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal layout_pivot_grid As String, ByVal layout_graph_index As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_pivot_plus_pivot_graph_overview_layout", New Object() {company_id, company_key, record_no, layout_pivot_grid, layout_graph_index}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Needs the IAsyncResult from this operation's Begin call. The unwrapping and casting then
    ''' mirror the blocking form.
    ''' </summary>
    Public Function Endfensavo_update_pivot_plus_pivot_graph_overview_layout(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overload without user state; it forwards Nothing, so completion handlers see no token.
    ''' </summary>
    Public Overloads Sub fensavo_update_pivot_plus_pivot_graph_overview_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal layout_pivot_grid As String, ByVal layout_graph_index As Integer)
        Me.fensavo_update_pivot_plus_pivot_graph_overview_layoutAsync(company_id, company_key, record_no, layout_pivot_grid, layout_graph_index, Nothing)
    End Sub

    ''' <summary>
    ''' The userState given here comes back in the completion event, which lets a caller that starts
    ''' several layout saves match each completion to its request.
    ''' </summary>
    Public Overloads Sub fensavo_update_pivot_plus_pivot_graph_overview_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal layout_pivot_grid As String, ByVal layout_graph_index As Integer, ByVal userState As Object)
        If Me.fensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted Is Nothing Then
            Me.fensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted)
        End If
        ' The argument order matches the blocking save exactly. Keeping this operation's three
        ' argument arrays identical is what makes all three call styles send the same request.
        Me.InvokeAsync("fensavo_update_pivot_plus_pivot_graph_overview_layout", New Object() {company_id, company_key, record_no, layout_pivot_grid, layout_graph_index}, Me.fensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs after the async save completes, on the context captured by InvokeAsync, and raises the
    ''' completion event only if handlers are attached.
    ''' </summary>
    Private Sub Onfensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted(ByVal arg As Object)
        If Me.fensavo_update_pivot_plus_pivot_graph_overview_layoutCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_pivot_plus_pivot_graph_overview_layoutCompleted(Me, New fensavo_update_pivot_plus_pivot_graph_overview_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

#End Region 'Pivot Plus Pivot Graph


#Region "bundle"

    ''' <summary>
    ''' Creates a bundle header for a machine and returns the service's reply as a string. Both
    ''' dates are plain strings, so their format is whatever the service accepts; the proxy neither
    ''' converts nor validates them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_create_bundle_header", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_create_bundle_header(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal name As String, ByVal create_date As String, ByVal planned_start_date As String) As String
        ' Six values in the order company id, company key, machine id, name, create date, planned
        ' start date. For example, a header for machine "M1" sends {company_id, company_key, "M1",
        ' name, create_date, planned_start_date}.
        Dim results() As Object = Me.Invoke("fensavo_create_bundle_header", New Object() {company_id, company_key, machine_id, name, create_date, planned_start_date})
        ' CStr turns the single returned value into a String; the proxy gives the text no further
        ' meaning.
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Starts header creation without blocking. The callback fires once the reply is in, and
    ''' asyncState is available to it through the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_create_bundle_header(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal name As String, ByVal create_date As String, ByVal planned_start_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_bundle_header", New Object() {company_id, company_key, machine_id, name, create_date, planned_start_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call this once for each Begin call. Errors from the round trip are thrown here.
    ''' </summary>
    Public Function Endfensavo_create_bundle_header(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_create_bundle_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal name As String, ByVal create_date As String, ByVal planned_start_date As String)
        Me.fensavo_create_bundle_headerAsync(company_id, company_key, machine_id, name, create_date, planned_start_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_create_bundle_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal name As String, ByVal create_date As String, ByVal planned_start_date As String, ByVal userState As Object)
        If Me.fensavo_create_bundle_headerOperationCompleted Is Nothing Then
            Me.fensavo_create_bundle_headerOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_create_bundle_headerOperationCompleted)
        End If
        ' The completion handler is not called directly. InvokeAsync receives the cached delegate
        ' and calls it after the response has been read.
        Me.InvokeAsync("fensavo_create_bundle_header", New Object() {company_id, company_key, machine_id, name, create_date, planned_start_date}, Me.fensavo_create_bundle_headerOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the framework's generic completion data into the header-creation event, so an error is
    ''' reported through the event rather than thrown.
    ''' </summary>
    Private Sub Onfensavo_create_bundle_headerOperationCompleted(ByVal arg As Object)
        If Me.fensavo_create_bundle_headerCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_bundle_headerCompleted(Me, New fensavo_create_bundle_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Updates an existing header selected by the integer bundle_id. last_update travels as a
    ''' string alongside the new name and planned start date and, like the other dates, is passed
    ''' through unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_update_bundle_header", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_update_bundle_header(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal name As String, ByVal last_update As String, ByVal planned_start_date As String) As String
        ' Six values: bundle_id takes machine_id's place from the create call and last_update
        ' takes create_date's place. The two arrays are not interchangeable even though their
        ' counts match.
        Dim results() As Object = Me.Invoke("fensavo_update_bundle_header", New Object() {company_id, company_key, bundle_id, name, last_update, planned_start_date})
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Begin form of the header update, using the same array as the blocking call.
    ''' </summary>
    Public Function Beginfensavo_update_bundle_header(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal name As String, ByVal last_update As String, ByVal planned_start_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_bundle_header", New Object() {company_id, company_key, bundle_id, name, last_update, planned_start_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_bundle_header(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply string is unwrapped exactly as in the blocking update.
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Overload without user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_update_bundle_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal name As String, ByVal last_update As String, ByVal planned_start_date As String)
        Me.fensavo_update_bundle_headerAsync(company_id, company_key, bundle_id, name, last_update, planned_start_date, Nothing)
    End Sub

    ''' <summary>
    ''' This method keeps no per-bundle state, so two updates of the same bundle can be in flight at
    ''' once. Which reply arrives first is not controlled here.
    ''' </summary>
    Public Overloads Sub fensavo_update_bundle_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal name As String, ByVal last_update As String, ByVal planned_start_date As String, ByVal userState As Object)
        If Me.fensavo_update_bundle_headerOperationCompleted Is Nothing Then
            Me.fensavo_update_bundle_headerOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_update_bundle_headerOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_update_bundle_header", New Object() {company_id, company_key, bundle_id, name, last_update, planned_start_date}, Me.fensavo_update_bundle_headerOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the update-completed event with the results, error, cancellation flag and user state
    ''' taken from the framework's arguments.
    ''' </summary>
    Private Sub Onfensavo_update_bundle_headerOperationCompleted(ByVal arg As Object)
        If Me.fensavo_update_bundle_headerCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_bundle_headerCompleted(Me, New fensavo_update_bundle_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Deletes a whole bundle by id and returns the service's string reply. Nothing in this method
    ''' asks for confirmation or checks the id first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_delete_bundle", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_delete_bundle(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer) As String
        ' Only three values are sent. The id alone selects the bundle, so a wrong id is sent
        ' as-is.
        Dim results() As Object = Me.Invoke("fensavo_delete_bundle", New Object() {company_id, company_key, bundle_id})
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Starts the delete without waiting; pair it with the End call to learn the outcome.
    ''' </summary>
    Public Function Beginfensavo_delete_bundle(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_bundle", New Object() {company_id, company_key, bundle_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the delete reply or a failure arrives.
    ''' </summary>
    Public Function Endfensavo_delete_bundle(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_delete_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer)
        Me.fensavo_delete_bundleAsync(company_id, company_key, bundle_id, Nothing)
    End Sub

    ''' <summary>
    ''' The same cached delegate serves every async delete made through this instance.
    ''' </summary>
    Public Overloads Sub fensavo_delete_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal userState As Object)
        If Me.fensavo_delete_bundleOperationCompleted Is Nothing Then
            Me.fensavo_delete_bundleOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_delete_bundleOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_delete_bundle", New Object() {company_id, company_key, bundle_id}, Me.fensavo_delete_bundleOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for async deletes; it raises the event only when a subscriber exists.
    ''' </summary>
    Private Sub Onfensavo_delete_bundleOperationCompleted(ByVal arg As Object)
        If Me.fensavo_delete_bundleCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_bundleCompleted(Me, New fensavo_delete_bundleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Reads the bundle headers for one machine as a DataSet; the tables and columns inside it come
    ''' from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_get_bundle_headers", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_bundle_headers(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Only the company pair and machine_id are sent, so the machine is the sole filter this
        ' call supplies.
        Dim results() As Object = Me.Invoke("fensavo_get_bundle_headers", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the header lookup.
    ''' </summary>
    Public Function Beginfensavo_get_bundle_headers(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_bundle_headers", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Casts the single result to DataSet, the same way as the blocking lookup.
    ''' </summary>
    Public Function Endfensavo_get_bundle_headers(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_headersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_bundle_headersAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates and caches the header-lookup callback before starting the call.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_headersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If Me.fensavo_get_bundle_headersOperationCompleted Is Nothing Then
            Me.fensavo_get_bundle_headersOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_get_bundle_headersOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_get_bundle_headers", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_bundle_headersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the async header lookup.
    ''' </summary>
    Private Sub Onfensavo_get_bundle_headersOperationCompleted(ByVal arg As Object)
        If Me.fensavo_get_bundle_headersCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_bundle_headersCompleted(Me, New fensavo_get_bundle_headersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Reads the lines of one bundle, selected by bundle_id, as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_get_bundle_lines", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_bundle_lines(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer) As System.Data.DataSet
        ' For example, bundle_id 42 sends {company_id, company_key, 42}, and the DataSet in
        ' results(0) is returned.
        Dim results() As Object = Me.Invoke("fensavo_get_bundle_lines", New Object() {company_id, company_key, bundle_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the line lookup.
    ''' </summary>
    Public Function Beginfensavo_get_bundle_lines(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_bundle_lines", New Object() {company_id, company_key, bundle_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the line lookup; errors from the round trip are thrown here.
    ''' </summary>
    Public Function Endfensavo_get_bundle_lines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_linesAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer)
        Me.fensavo_get_bundle_linesAsync(company_id, company_key, bundle_id, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates and caches the line-lookup callback, then starts the call.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_linesAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal userState As Object)
        If Me.fensavo_get_bundle_linesOperationCompleted Is Nothing Then
            Me.fensavo_get_bundle_linesOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_get_bundle_linesOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_get_bundle_lines", New Object() {company_id, company_key, bundle_id}, Me.fensavo_get_bundle_linesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the async line lookup.
    ''' </summary>
    Private Sub Onfensavo_get_bundle_linesOperationCompleted(ByVal arg As Object)
        If Me.fensavo_get_bundle_linesCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_bundle_linesCompleted(Me, New fensavo_get_bundle_linesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds a line to a bundle using nine values: the company pair, the machine, the bundle, the
    ''' card number, the work order, op_on as an integer, quantity as a Double and update_time as a
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_create_bundle_line", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_create_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bundle_id As Integer, ByVal card_no As String, ByVal work_order_no As String, ByVal op_on As Integer, ByVal quantity As Double, ByVal update_time As String) As String
        ' Quantity is a Double, so a value such as 12.5 is serialized as an XML double with no
        ' rounding here. op_on must fit in an Integer.
        Dim results() As Object = Me.Invoke("fensavo_create_bundle_line", New Object() {company_id, company_key, machine_id, bundle_id, card_no, work_order_no, op_on, quantity, update_time})
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' The parameter list must stay in step with the blocking form, because the array order defines
    ''' the request elements.
    ''' </summary>
    Public Function Beginfensavo_create_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bundle_id As Integer, ByVal card_no As String, ByVal work_order_no As String, ByVal op_on As Integer, ByVal quantity As Double, ByVal update_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_bundle_line", New Object() {company_id, company_key, machine_id, bundle_id, card_no, work_order_no, op_on, quantity, update_time}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the line creation and returns the reply as a String.
    ''' </summary>
    Public Function Endfensavo_create_bundle_line(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_create_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bundle_id As Integer, ByVal card_no As String, ByVal work_order_no As String, ByVal op_on As Integer, ByVal quantity As Double, ByVal update_time As String)
        Me.fensavo_create_bundle_lineAsync(company_id, company_key, machine_id, bundle_id, card_no, work_order_no, op_on, quantity, update_time, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates and caches the line-creation callback, then starts the call.
    ''' </summary>
    Public Overloads Sub fensavo_create_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bundle_id As Integer, ByVal card_no As String, ByVal work_order_no As String, ByVal op_on As Integer, ByVal quantity As Double, ByVal update_time As String, ByVal userState As Object)
        If Me.fensavo_create_bundle_lineOperationCompleted Is Nothing Then
            Me.fensavo_create_bundle_lineOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_create_bundle_lineOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_create_bundle_line", New Object() {company_id, company_key, machine_id, bundle_id, card_no, work_order_no, op_on, quantity, update_time}, Me.fensavo_create_bundle_lineOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for async line creation.
    ''' </summary>
    Private Sub Onfensavo_create_bundle_lineOperationCompleted(ByVal arg As Object)
        If Me.fensavo_create_bundle_lineCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_bundle_lineCompleted(Me, New fensavo_create_bundle_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Deletes one bundle line. It sends both bundle_id and bundle_line_id, plus update_time as a
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_delete_bundle_line", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_delete_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal bundle_line_id As Integer, ByVal update_time As String) As String
        ' The order is bundle_id, then bundle_line_id. Both are Integer, so swapping them still
        ' compiles and sends a delete aimed at different ids.
        Dim results() As Object = Me.Invoke("fensavo_delete_bundle_line", New Object() {company_id, company_key, bundle_id, bundle_line_id, update_time})
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Begin form of the line delete, with the same five values.
    ''' </summary>
    Public Function Beginfensavo_delete_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal bundle_line_id As Integer, ByVal update_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_bundle_line", New Object() {company_id, company_key, bundle_id, bundle_line_id, update_time}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the line-delete reply or a failure arrives.
    ''' </summary>
    Public Function Endfensavo_delete_bundle_line(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CStr(results(0))
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_delete_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal bundle_line_id As Integer, ByVal update_time As String)
        Me.fensavo_delete_bundle_lineAsync(company_id, company_key, bundle_id, bundle_line_id, update_time, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates and caches the line-delete callback, then starts the call.
    ''' </summary>
    Public Overloads Sub fensavo_delete_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal bundle_line_id As Integer, ByVal update_time As String, ByVal userState As Object)
        If Me.fensavo_delete_bundle_lineOperationCompleted Is Nothing Then
            Me.fensavo_delete_bundle_lineOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_delete_bundle_lineOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_delete_bundle_line", New Object() {company_id, company_key, bundle_id, bundle_line_id, update_time}, Me.fensavo_delete_bundle_lineOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for async line deletes.
    ''' </summary>
    Private Sub Onfensavo_delete_bundle_lineOperationCompleted(ByVal arg As Object)
        If Me.fensavo_delete_bundle_lineCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_bundle_lineCompleted(Me, New fensavo_delete_bundle_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Reads the work orders of a bundle's lines, for one bundle_id, as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_get_bundle_line_work_orders", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_bundle_line_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer) As System.Data.DataSet
        ' Sends the company pair and the bundle id, and returns the DataSet from results(0).
        Dim results() As Object = Me.Invoke("fensavo_get_bundle_line_work_orders", New Object() {company_id, company_key, bundle_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the work-order lookup.
    ''' </summary>
    Public Function Beginfensavo_get_bundle_line_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_bundle_line_work_orders", New Object() {company_id, company_key, bundle_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the work-order lookup; errors are thrown here.
    ''' </summary>
    Public Function Endfensavo_get_bundle_line_work_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_line_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer)
        Me.fensavo_get_bundle_line_work_ordersAsync(company_id, company_key, bundle_id, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates and caches the work-order callback, then starts the call.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_line_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal userState As Object)
        If Me.fensavo_get_bundle_line_work_ordersOperationCompleted Is Nothing Then
            Me.fensavo_get_bundle_line_work_ordersOperationCompleted = New System.Threading.SendOrPostCallback(AddressOf Me.Onfensavo_get_bundle_line_work_ordersOperationCompleted)
        End If
        Me.InvokeAsync("fensavo_get_bundle_line_work_orders", New Object() {company_id, company_key, bundle_id}, Me.fensavo_get_bundle_line_work_ordersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the async work-order lookup.
    ''' </summary>
    Private Sub Onfensavo_get_bundle_line_work_ordersOperationCompleted(ByVal arg As Object)
        If Me.fensavo_get_bundle_line_work_ordersCompletedEvent IsNot Nothing Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_bundle_line_work_ordersCompleted(Me, New fensavo_get_bundle_line_work_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The same work-order lookup narrowed by machine_id, which is sent after bundle_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethod("http://www.mes-planning.example/ws/Service1/fensavo_get_bundle_line_work_orders_on_specific_machine", RequestNamespace:="http://www.mes-planning.example/ws/Service1", ResponseNamespace:="http://www.mes-planning.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function fensavo_get_bundle_line_work_orders_on_specific_machine(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal machine_id As String) As System.Data.DataSet
        ' Four values. machine_id is a string and bundle_id an integer, so these two cannot be
        ' swapped without a type change.
        Dim results() As Object = Me.Invoke("fensavo_get_bundle_line_work_orders_on_specific_machine", New Object() {company_id, company_key, bundle_id, machine_id})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the machine-specific lookup.
    ''' </summary>
    Public Function Beginfensavo_get_bundle_line_work_orders_on_specific_machine(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_bundle_line_work_orders_on_specific_machine", New Object() {company_id, company_key, bundle_id, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the machine-specific lookup and casts its single result to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_bundle_line_work_orders_on_specific_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overload without user state; it forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_bundle_line_work_orders_on_specific_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal machine_id As String)
        Me.fensavo_get_bundle_line_work_orders_on_specific_machineAsync(company_id, company_key, bundle_id, machine_id, Nothing)
    End Sub
#End Region 'bundle
End Class
