' Client-side SOAP calls to a remote admin web service, for operations named for copying, updating
' and deleting pivot graph overview records, reading and changing units, logging events and
' looking up an ERP resource for a machine id. Most operations come in three forms: a blocking
' method, a Begin/End pair, and an ...Async pair that finishes by raising a typed Completed event.
' Each form hands its arguments to the SoapHttpClientProtocol base, which builds the wrapped
' literal request and returns the response values as an Object array. Each operation's async calls
' on one instance share one completion delegate field, created on first use.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The SOAP action and the request and response namespaces in this attribute must match what
    ''' the service declares. Wrapped parameter style puts each argument inside one element named
    ''' after the operation, so parameter names become XML element names. Renaming a parameter, even
    ''' to fix the spelling of query1_show_percantage, changes the message and the service would no
    ''' longer see that value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_copy_pivot_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_copy_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer) As Boolean
        ' Invoke finds this method by the name string and pairs the array entries with its
        ' parameters by position, so the eight values must stay in signature order. For example,
        ' sql_query_id = 5 and sql_query_id2 = 7 go in slots 3 and 6; swapping them would send
        ' each id under the other's element. Faults returned by the service come back as
        ' exceptions from Invoke, not as a False result.
        Dim results() As Object = Me.Invoke("fensavo_copy_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage})
        ' results(0) holds the operation's return value, here the service's Boolean. If the
        ' response carries no value, VB converts Nothing to False, so a missing value looks the
        ' same as a reported failure.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking and returns at once. The callback runs when the
    ''' response arrives, and asyncState is passed through untouched for the caller to identify the
    ''' call.
    ''' </summary>
    Public Function Beginfensavo_copy_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match the synchronous method's order exactly, because
        ' BeginInvoke resolves parameters through the same method metadata.
        Return Me.BeginInvoke("fensavo_copy_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be given the IAsyncResult returned by the matching Begin call; it blocks until the
    ''' response is complete if called early.
    ''' </summary>
    Public Function Endfensavo_copy_pivot_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows any transport or SOAP fault from the call here, so callers handle
        ' errors at this point and not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. A Nothing state still lets the
    ''' Completed event fire, but handlers cannot tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_copy_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer)
        Me.fensavo_copy_pivot_pivot_graph_overviewAsync(company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form: it returns immediately, and the result arrives later through
    ''' fensavo_copy_pivot_pivot_graph_overviewCompleted. Give each overlapping call its own
    ''' userState so a handler can match a result to the call that started it.
    ''' </summary>
    Public Overloads Sub fensavo_copy_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal userState As Object)
        ' The delegate is created once and kept in the field, so repeated calls reuse one callback
        ' instead of allocating a new one each time.
        If (Me.fensavo_copy_pivot_pivot_graph_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_copy_pivot_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_copy_pivot_pivot_graph_overviewOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate
        ' runs on the thread or context that started the call, such as a UI thread.
        Me.InvokeAsync("fensavo_copy_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, Me.fensavo_copy_pivot_pivot_graph_overviewOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the copy operation; arg is the InvokeCompletedEventArgs built by the
    ''' base class.
    ''' </summary>
    Private Sub Onfensavo_copy_pivot_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
        ' fensavo_copy_pivot_pivot_graph_overviewCompletedEvent is the hidden backing field that
        ' VB creates for the event. It is Nothing when no handler is attached, and in that case
        ' the result is simply dropped.
        If (Not (Me.fensavo_copy_pivot_pivot_graph_overviewCompletedEvent) Is Nothing) Then
            ' The cast is needed because the base class passes its completion data as a plain
            ' Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments. Handlers should check Error and Cancelled before reading a result.
            RaiseEvent fensavo_copy_pivot_pivot_graph_overviewCompleted(Me, New fensavo_copy_pivot_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding as the copy operation but sent as a separate action; the update message also
    ''' carries record_no.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_pivot_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer) As Boolean
        ' record_no is third, between company_key and username. For record_no = 42 the array reads
        ' {company_id, company_key, 42, username, ...}. Moving it elsewhere would shift every
        ' later value into the wrong element.
        Dim results() As Object = Me.Invoke("fensavo_update_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage})
        ' Like copy, a missing Boolean in the response becomes False through CType.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Same nine values as the blocking update, followed by the callback and the caller's state
    ''' object.
    ''' </summary>
    Public Function Beginfensavo_update_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pair only with an IAsyncResult returned by Beginfensavo_update_pivot_pivot_graph_overview. A
    ''' result from another operation's Begin would be read as the wrong response.
    ''' </summary>
    Public Function Endfensavo_update_pivot_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_update_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer)
        Me.fensavo_update_pivot_pivot_graph_overviewAsync(company_id, company_key, record_no, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage, Nothing)
    End Sub

    ''' <summary>
    ''' Has its own completion delegate field and Completed event, separate from copy. Handlers
    ''' attached to copy never see update results.
    ''' </summary>
    Public Overloads Sub fensavo_update_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal userState As Object)
        ' Lazy creation as in the copy operation; the delegate stays attached to this proxy
        ' instance.
        If (Me.fensavo_update_pivot_pivot_graph_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_update_pivot_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_update_pivot_pivot_graph_overviewOperationCompleted
        End If
        ' The context captured here decides where
        ' Onfensavo_update_pivot_pivot_graph_overviewOperationCompleted will run.
        Me.InvokeAsync("fensavo_update_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, Me.fensavo_update_pivot_pivot_graph_overviewOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the base class's completion data into the update operation's typed event.
    ''' </summary>
    Private Sub Onfensavo_update_pivot_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is subscribed, so a call started with no listener
        ' finishes silently.
        If (Not (Me.fensavo_update_pivot_pivot_graph_overviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors are not thrown here. They arrive only through the Error property of the event
            ' arguments.
            RaiseEvent fensavo_update_pivot_pivot_graph_overviewCompleted(Me, New fensavo_update_pivot_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The delete operation needs only the tenant pair and record_no, so its message has three
    ''' child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_pivot_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' The array {company_id, company_key, record_no} follows the three-parameter signature.
        ' The result is the service's Boolean, cast as in the other record operations.
        Dim results() As Object = Me.Invoke("fensavo_delete_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Non-blocking delete. asyncState comes back on the IAsyncResult given to the callback.
    ''' </summary>
    Public Function Beginfensavo_delete_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for and decodes the delete response; faults are rethrown here.
    ''' </summary>
    Public Function Endfensavo_delete_pivot_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so concurrent deletes started through this overload cannot be
    ''' told apart in the event.
    ''' </summary>
    Public Overloads Sub fensavo_delete_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_pivot_pivot_graph_overviewAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' With a distinct userState per call, a handler can tell which record_no each completion
    ''' belongs to.
    ''' </summary>
    Public Overloads Sub fensavo_delete_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_pivot_pivot_graph_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_delete_pivot_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_delete_pivot_pivot_graph_overviewOperationCompleted
        End If
        ' Completion is routed through the shared delete delegate field to
        ' Onfensavo_delete_pivot_pivot_graph_overviewOperationCompleted.
        Me.InvokeAsync("fensavo_delete_pivot_pivot_graph_overview", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_pivot_pivot_graph_overviewOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_delete_pivot_pivot_graph_overviewCompleted only when someone is listening.
    ''' </summary>
    Private Sub Onfensavo_delete_pivot_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_pivot_pivot_graph_overviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_pivot_pivot_graph_overviewCompleted(Me, New fensavo_delete_pivot_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The units operations return a DataSet instead of a Boolean. The XML serializer rebuilds it
    ''' from the response element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_units", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_units(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the two tenant values are sent, so the array has two entries.
        Dim results() As Object = Me.Invoke("fensavo_get_units", New Object() {company_id, company_key})
        ' The cast keeps a Nothing response as Nothing rather than an empty DataSet, so callers
        ' should check before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the units read.
    ''' </summary>
    Public Function Beginfensavo_get_units(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_units", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet decoded from the response; a fault is thrown here, not from Begin.
    ''' </summary>
    Public Function Endfensavo_get_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_unitsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_unitsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet reaches handlers through fensavo_get_unitsCompleted on the captured context,
    ''' which makes it convenient for binding to UI controls.
    ''' </summary>
    Public Overloads Sub fensavo_get_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The field is set on first use and reused by later units reads on this instance.
        If (Me.fensavo_get_unitsOperationCompleted Is Nothing) Then
            Me.fensavo_get_unitsOperationCompleted = AddressOf Me.Onfensavo_get_unitsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_units", New Object() {company_id, company_key}, Me.fensavo_get_unitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the units read; it forwards the base class's data without inspecting
    ''' the DataSet.
    ''' </summary>
    Private Sub Onfensavo_get_unitsOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event, and the fetched DataSet is discarded.
        If (Not (Me.fensavo_get_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_unitsCompleted(Me, New fensavo_get_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Creation of a unit sends a code and a description and gets a DataSet back, like every other
    ''' units operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_units", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_units(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String) As System.Data.DataSet
        ' unit_code precedes unit_description. Swapping them in the array would store the
        ' description as the code on the service.
        Dim results() As Object = Me.Invoke("fensavo_create_units", New Object() {company_id, company_key, unit_code, unit_description})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same four values plus callback and state.
    ''' </summary>
    Public Function Beginfensavo_create_units(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_units", New Object() {company_id, company_key, unit_code, unit_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from Beginfensavo_create_units.
    ''' </summary>
    Public Function Endfensavo_create_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_create_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String)
        Me.fensavo_create_unitsAsync(company_id, company_key, unit_code, unit_description, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own completion field, so it does not interfere with
    ''' fensavo_create_units_21_10_0Async calls in flight.
    ''' </summary>
    Public Overloads Sub fensavo_create_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal userState As Object)
        If (Me.fensavo_create_unitsOperationCompleted Is Nothing) Then
            Me.fensavo_create_unitsOperationCompleted = AddressOf Me.Onfensavo_create_unitsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_create_units", New Object() {company_id, company_key, unit_code, unit_description}, Me.fensavo_create_unitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_create_unitsCompleted with the response data unchanged.
    ''' </summary>
    Private Sub Onfensavo_create_unitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_unitsCompleted(Me, New fensavo_create_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' A separate SOAP action that differs from fensavo_create_units only by the extra is_integer
    ''' flag. Each name is its own operation on the service, and both must exist there.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_units_21_10_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_units_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean) As System.Data.DataSet
        ' is_integer is boxed as the fifth entry and sent as a Boolean element after
        ' unit_description.
        Dim results() As Object = Me.Invoke("fensavo_create_units_21_10_0", New Object() {company_id, company_key, unit_code, unit_description, is_integer})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form; is_integer is placed before callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_create_units_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_units_21_10_0", New Object() {company_id, company_key, unit_code, unit_description, is_integer}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Decodes the DataSet for the _21_10_0 create call only.
    ''' </summary>
    Public Function Endfensavo_create_units_21_10_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState and keeps the is_integer value.
    ''' </summary>
    Public Overloads Sub fensavo_create_units_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean)
        Me.fensavo_create_units_21_10_0Async(company_id, company_key, unit_code, unit_description, is_integer, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based create with the is_integer flag; the completion field is separate from the plain
    ''' create's.
    ''' </summary>
    Public Overloads Sub fensavo_create_units_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean, ByVal userState As Object)
        If (Me.fensavo_create_units_21_10_0OperationCompleted Is Nothing) Then
            Me.fensavo_create_units_21_10_0OperationCompleted = AddressOf Me.Onfensavo_create_units_21_10_0OperationCompleted
        End If
        ' All five service values come first, and the delegate and userState follow.
        Me.InvokeAsync("fensavo_create_units_21_10_0", New Object() {company_id, company_key, unit_code, unit_description, is_integer}, Me.fensavo_create_units_21_10_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards completion data to fensavo_create_units_21_10_0Completed.
    ''' </summary>
    Private Sub Onfensavo_create_units_21_10_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_units_21_10_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_units_21_10_0Completed(Me, New fensavo_create_units_21_10_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Update of a unit is addressed by record_no. The message order is tenant pair, record_no,
    ''' code, description.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_units", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_units(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String) As System.Data.DataSet
        ' For record_no = 3, the array is {company_id, company_key, 3, unit_code,
        ' unit_description}.
        Dim results() As Object = Me.Invoke("fensavo_update_units", New Object() {company_id, company_key, record_no, unit_code, unit_description})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same five values as the blocking update, then callback and state.
    ''' </summary>
    Public Function Beginfensavo_update_units(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_units", New Object() {company_id, company_key, record_no, unit_code, unit_description}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any fault from the update call and returns the response DataSet.
    ''' </summary>
    Public Function Endfensavo_update_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_update_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String)
        Me.fensavo_update_unitsAsync(company_id, company_key, record_no, unit_code, unit_description, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the update and reports it through fensavo_update_unitsCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_update_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal userState As Object)
        If (Me.fensavo_update_unitsOperationCompleted Is Nothing) Then
            Me.fensavo_update_unitsOperationCompleted = AddressOf Me.Onfensavo_update_unitsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_units", New Object() {company_id, company_key, record_no, unit_code, unit_description}, Me.fensavo_update_unitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the base class's completion data for the plain units update.
    ''' </summary>
    Private Sub Onfensavo_update_unitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_unitsCompleted(Me, New fensavo_update_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Variant of fensavo_update_units that also carries is_integer, sent under its own SOAP
    ''' action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_units_21_10_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_units_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean) As System.Data.DataSet
        ' Six values in signature order, with is_integer last.
        Dim results() As Object = Me.Invoke("fensavo_update_units_21_10_0", New Object() {company_id, company_key, record_no, unit_code, unit_description, is_integer})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the is_integer update.
    ''' </summary>
    Public Function Beginfensavo_update_units_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_units_21_10_0", New Object() {company_id, company_key, record_no, unit_code, unit_description, is_integer}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the DataSet for the is_integer update; pass it only results from its matching Begin
    ''' call.
    ''' </summary>
    Public Function Endfensavo_update_units_21_10_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_update_units_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean)
        Me.fensavo_update_units_21_10_0Async(company_id, company_key, record_no, unit_code, unit_description, is_integer, Nothing)
    End Sub

    ''' <summary>
    ''' Its completion field is independent of the plain update's, so both kinds of call can be
    ''' pending at once.
    ''' </summary>
    Public Overloads Sub fensavo_update_units_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal unit_code As String, ByVal unit_description As String, ByVal is_integer As Boolean, ByVal userState As Object)
        If (Me.fensavo_update_units_21_10_0OperationCompleted Is Nothing) Then
            Me.fensavo_update_units_21_10_0OperationCompleted = AddressOf Me.Onfensavo_update_units_21_10_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_units_21_10_0", New Object() {company_id, company_key, record_no, unit_code, unit_description, is_integer}, Me.fensavo_update_units_21_10_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_update_units_21_10_0Completed when at least one handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_units_21_10_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_units_21_10_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_units_21_10_0Completed(Me, New fensavo_update_units_21_10_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Deletes a unit by record_no. It still returns a DataSet, unlike the Boolean result of the
    ''' graph overview delete.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_units", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_units(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' The three-entry array matches the three parameters; no unit code is sent.
        Dim results() As Object = Me.Invoke("fensavo_delete_units", New Object() {company_id, company_key, record_no})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking unit delete.
    ''' </summary>
    Public Function Beginfensavo_delete_units(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_units", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the unit delete response, rethrowing faults.
    ''' </summary>
    Public Function Endfensavo_delete_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_delete_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_unitsAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' The result is delivered through fensavo_delete_unitsCompleted on the starting context.
    ''' </summary>
    Public Overloads Sub fensavo_delete_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_unitsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_unitsOperationCompleted = AddressOf Me.Onfensavo_delete_unitsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_units", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_unitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards unit delete completion data unchanged.
    ''' </summary>
    Private Sub Onfensavo_delete_unitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_unitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_unitsCompleted(Me, New fensavo_delete_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Event logging operation. It sends a Date and several strings and returns a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_event_21_5_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_event_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String) As Boolean
        ' trans_time is a Date, and the XML serializer writes it as an xsd:dateTime value. Its
        ' Kind (local, UTC or unspecified) affects whether an offset is included, so callers
        ' should be consistent.
        Dim results() As Object = Me.Invoke("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type})
        ' A missing result again becomes False through CType.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Eight service values, then callback and state.
    ''' </summary>
    Public Function Beginfensavo_create_event_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the Boolean from the event logging response; faults surface here.
    ''' </summary>
    Public Function Endfensavo_create_event_21_5_0(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_create_event_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String)
        Me.fensavo_create_event_21_5_0Async(company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type, Nothing)
    End Sub

    ''' <summary>
    ''' Because logging can run this way in the background, a failed log shows up only as the Error
    ''' property in fensavo_create_event_21_5_0Completed.
    ''' </summary>
    Public Overloads Sub fensavo_create_event_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_message As String, ByVal event_status As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal event_type As String, ByVal userState As Object)
        If (Me.fensavo_create_event_21_5_0OperationCompleted Is Nothing) Then
            Me.fensavo_create_event_21_5_0OperationCompleted = AddressOf Me.Onfensavo_create_event_21_5_0OperationCompleted
        End If
        ' record_link is boxed as an Integer in the sixth slot, between event_status and
        ' machine_id.
        Me.InvokeAsync("fensavo_create_event_21_5_0", New Object() {company_id, company_key, trans_time, event_message, event_status, record_link, machine_id, event_type}, Me.fensavo_create_event_21_5_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the event logging Completed event only when it has subscribers.
    ''' </summary>
    Private Sub Onfensavo_create_event_21_5_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_event_21_5_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_event_21_5_0Completed(Me, New fensavo_create_event_21_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Lookup that returns a single String for a machine id, with no DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_erp_resource_from_machine_id", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_resource_from_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        ' Three values are sent: the tenant pair and machine_id.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_resource_from_machine_id", New Object() {company_id, company_key, machine_id})
        ' The cast leaves a Nothing string as Nothing, so an absent value is not turned into an
        ' empty string.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Starts the lookup without blocking. The IAsyncResult it returns must be handed to EndInvoke
    ''' to read the string.
    ''' </summary>
    Public Function Beginfensavo_get_erp_resource_from_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument order as the blocking lookup, followed by callback and state.
        Return Me.BeginInvoke("fensavo_get_erp_resource_from_machine_id", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

End Class
