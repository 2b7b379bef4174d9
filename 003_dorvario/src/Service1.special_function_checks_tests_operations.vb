' Calls a set of remote SOAP operations over HTTP through the inherited SoapHttpClientProtocol,
' offering each operation as a blocking call, a Begin/End pair and an event-based Async pair.
' Every path packs the arguments into an Object array in declared order and names the operation
' with a string that must equal the name of the attributed synchronous method, because the base
' class takes the SOAP action, namespaces and wrapped literal encoding from that method's
' attribute. Replies arrive as an Object array whose first element is cast to the declared return
' type. For the event-based path, a callback field per operation is created on first use and
' handed to InvokeAsync, and a private handler turns the base class's completion data into a typed
' Completed event. Most operations take company_id and company_key first; fensavo_pelrobex_test
' and verify_SF326_stop_code_test differ.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_sf278_inheritedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Passing Nothing as userState means a Completed handler cannot tell two overlapping calls
        ' of this operation apart, so callers that start several at once should use the
        ' four-argument overload with a distinct state object.
        Me.fensavo_check_sf278_inheritedAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_check_sf278_inheritedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The callback field is built only on the first async call and then reused, so repeated
        ' calls do not allocate a new delegate each time; the field must be set before InvokeAsync
        ' reads it on the next line.
        If (Me.fensavo_check_sf278_inheritedOperationCompleted Is Nothing) Then
            Me.fensavo_check_sf278_inheritedOperationCompleted = AddressOf Me.Onfensavo_check_sf278_inheritedOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply or an error arrives, the base class calls
        ' the callback with an InvokeCompletedEventArgs carrying Results, Error, Cancelled and the
        ' userState given here.
        Me.InvokeAsync("fensavo_check_sf278_inherited", New Object() {company_id, company_key, machine_id}, Me.fensavo_check_sf278_inheritedOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_check_sf278_inheritedOperationCompleted(ByVal arg As Object)
        ' With no subscriber the reply is dropped silently, including any Error, so a caller that
        ' needs to see failures must attach to the Completed event before starting the call.
        If (Not (Me.fensavo_check_sf278_inheritedCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs to this callback, so the cast
            ' holds; a different callback signature wired to the field would fail here with
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results stays the raw Object array; the typed event args take the whole array, and
            ' the error, cancel flag and user state are copied unchanged so handlers check Error
            ' before reading any result.
            RaiseEvent fensavo_check_sf278_inheritedCompleted(Me, New fensavo_check_sf278_inheritedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_reset_parts_buffer_external", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_reset_parts_buffer_external(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Invoke blocks the calling thread until the HTTP reply is read; a SOAP fault returned by
        ' the server surfaces here as a SoapException, and no result array is produced.
        Dim results() As Object = Me.Invoke("fensavo_reset_parts_buffer_external", New Object() {company_id, company_key})
        ' In VB, CType of Nothing to Boolean yields False rather than throwing, so an empty first
        ' result element reads the same as a real False reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_reset_parts_buffer_external(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback passed here runs when the reply arrives, and the returned IAsyncResult must
        ' later go to Endfensavo_reset_parts_buffer_external to get the value or the exception.
        Return Me.BeginInvoke("fensavo_reset_parts_buffer_external", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_reset_parts_buffer_external(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits if the request is still running and rethrows any failure from it, so
        ' errors from a Begin call appear only at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_reset_parts_buffer_externalAsync(ByVal company_id As String, ByVal company_key As String)
        ' Delegates to the four-argument overload so both entry points share one callback setup
        ' and one InvokeAsync path.
        Me.fensavo_reset_parts_buffer_externalAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_reset_parts_buffer_externalAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Same lazy setup as the other operations; each operation keeps its own callback field, so
        ' completions never cross between operations.
        If (Me.fensavo_reset_parts_buffer_externalOperationCompleted Is Nothing) Then
            Me.fensavo_reset_parts_buffer_externalOperationCompleted = AddressOf Me.Onfensavo_reset_parts_buffer_externalOperationCompleted
        End If
        ' Only company_id and company_key are sent; the Object array here must match the two
        ' parameters of the attributed synchronous method in both count and order.
        Me.InvokeAsync("fensavo_reset_parts_buffer_external", New Object() {company_id, company_key}, Me.fensavo_reset_parts_buffer_externalOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_reset_parts_buffer_externalOperationCompleted(ByVal arg As Object)
        ' Checking the event field for Nothing avoids building event args that nobody would read.
        If (Not (Me.fensavo_reset_parts_buffer_externalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_reset_parts_buffer_externalCompleted(Me, New fensavo_reset_parts_buffer_externalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_calvavo_settings", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_calvavo_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The dataset is rebuilt from the XML reply by the base class's serializer; its tables and
        ' columns are set by the server, not by this client.
        Dim results() As Object = Me.Invoke("fensavo_get_calvavo_settings", New Object() {company_id, company_key})
        ' This is a reference cast, so Nothing passes through as Nothing and any non-DataSet
        ' object throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_calvavo_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order in this array is the order the wrapped SOAP body lists its elements, so
        ' it must follow the synchronous method's parameters.
        Return Me.BeginInvoke("fensavo_get_calvavo_settings", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_calvavo_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking call, the first element of the result array holds the return value; a
        ' missing value comes back as Nothing for a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_calvavo_settingsAsync(ByVal company_id As String, ByVal company_key As String)
        ' The short overload fixes userState to Nothing.
        Me.fensavo_get_calvavo_settingsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_calvavo_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The callback is created once per client instance and then shared by every later call to
        ' this operation.
        If (Me.fensavo_get_calvavo_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_calvavo_settingsOperationCompleted = AddressOf Me.Onfensavo_get_calvavo_settingsOperationCompleted
        End If
        ' Sends the same two-argument payload as the blocking fensavo_get_calvavo_settings call,
        ' so both paths reach the same remote operation.
        Me.InvokeAsync("fensavo_get_calvavo_settings", New Object() {company_id, company_key}, Me.fensavo_get_calvavo_settingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_calvavo_settingsOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the reply arrives, the DataSet and any error are
        ' discarded.
        If (Not (Me.fensavo_get_calvavo_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_calvavo_settingsCompleted(Me, New fensavo_get_calvavo_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_calvavo_settings_21_12_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_calvavo_settings_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' This is a separate web method with its own action name, not an overload of
        ' fensavo_get_calvavo_settings. It takes machine_id as a third argument, so the two must
        ' keep distinct operation names.
        Dim results() As Object = Me.Invoke("fensavo_get_calvavo_settings_21_12_0", New Object() {company_id, company_key, machine_id})
        ' The operation name passed to Invoke above carries the suffix, so the base class reads
        ' this method's attribute and its three-parameter layout rather than the two-parameter
        ' one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_calvavo_settings_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' machine_id is the third array element here as in the blocking call; leaving it out would
        ' produce a request that no longer matches this method's three parameters.
        Return Me.BeginInvoke("fensavo_get_calvavo_settings_21_12_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_calvavo_settings_21_12_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult must be the one returned by Beginfensavo_get_calvavo_settings_21_12_0,
        ' since EndInvoke matches it to that request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_calvavo_settings_21_12_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards machine_id and a Nothing user state to the full overload.
        Me.fensavo_get_calvavo_settings_21_12_0Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_calvavo_settings_21_12_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Keeps a callback separate from the two-argument settings call, so the two operations
        ' raise their own Completed events.
        If (Me.fensavo_get_calvavo_settings_21_12_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_calvavo_settings_21_12_0OperationCompleted = AddressOf Me.Onfensavo_get_calvavo_settings_21_12_0OperationCompleted
        End If
        ' The operation string must keep the suffix; dropping it would route to
        ' fensavo_get_calvavo_settings and its different parameter list.
        Me.InvokeAsync("fensavo_get_calvavo_settings_21_12_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_calvavo_settings_21_12_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_calvavo_settings_21_12_0OperationCompleted(ByVal arg As Object)
        ' Reads the event field for this suffixed operation only; handlers attached to the plain
        ' settings event are not called for these replies.
        If (Not (Me.fensavo_get_calvavo_settings_21_12_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_calvavo_settings_21_12_0Completed(Me, New fensavo_get_calvavo_settings_21_12_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_Elretra_update_pallet_current", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_Elretra_update_pallet_current(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal iCurrent_pallet As Integer) As String
        ' op and iCurrent_pallet are Integers boxed into the Object array; for example wo "A1", op
        ' 20 and pallet 3 go out as {company_id, company_key, "A1", 20, 3}, serialized as XML
        ' integers.
        Dim results() As Object = Me.Invoke("fensavo_Elretra_update_pallet_current", New Object() {company_id, company_key, wo, op, iCurrent_pallet})
        ' A String cast keeps Nothing as Nothing, so callers must allow for a missing reply value
        ' as well as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_Elretra_update_pallet_current(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal iCurrent_pallet As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same five-element argument order as the blocking call; swapping op and
        ' iCurrent_pallet would still compile because both are Integer, but would send the values
        ' to the wrong elements.
        Return Me.BeginInvoke("fensavo_Elretra_update_pallet_current", New Object() {company_id, company_key, wo, op, iCurrent_pallet}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_Elretra_update_pallet_current(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The string reply is read from the first result slot, just as in the blocking call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_Elretra_update_pallet_currentAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal iCurrent_pallet As Integer)
        ' Passes all five arguments unchanged and adds a Nothing user state.
        Me.fensavo_Elretra_update_pallet_currentAsync(company_id, company_key, wo, op, iCurrent_pallet, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_Elretra_update_pallet_currentAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal iCurrent_pallet As Integer, ByVal userState As Object)
        ' The callback field is filled in before its first use and stays set for the life of this
        ' client.
        If (Me.fensavo_Elretra_update_pallet_currentOperationCompleted Is Nothing) Then
            Me.fensavo_Elretra_update_pallet_currentOperationCompleted = AddressOf Me.Onfensavo_Elretra_update_pallet_currentOperationCompleted
        End If
        ' The two Integer arguments are boxed here as in the other paths.
        Me.InvokeAsync("fensavo_Elretra_update_pallet_current", New Object() {company_id, company_key, wo, op, iCurrent_pallet}, Me.fensavo_Elretra_update_pallet_currentOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_Elretra_update_pallet_currentOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the returned string and any error are dropped.
        If (Not (Me.fensavo_Elretra_update_pallet_currentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_Elretra_update_pallet_currentCompleted(Me, New fensavo_Elretra_update_pallet_currentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_export_active_sf", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_export_active_sf(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Takes machine_id as its third argument and returns a DataSet built from the reply XML.
        Dim results() As Object = Me.Invoke("fensavo_export_active_sf", New Object() {company_id, company_key, machine_id})
        ' The cast throws InvalidCastException if the first result is some other type, and passes
        ' Nothing through.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_export_active_sf(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The caller's callback may run on a different thread from the one that called this
        ' method.
        Return Me.BeginInvoke("fensavo_export_active_sf", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_export_active_sf(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any SOAP fault or transport error from the request is rethrown here rather than in the
        ' Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_export_active_sfAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' The short form cannot carry a user state, so results of overlapping calls look the same
        ' to handlers.
        Me.fensavo_export_active_sfAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_export_active_sfAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Creates the delegate to the private handler once and keeps it for later calls.
        If (Me.fensavo_export_active_sfOperationCompleted Is Nothing) Then
            Me.fensavo_export_active_sfOperationCompleted = AddressOf Me.Onfensavo_export_active_sfOperationCompleted
        End If
        ' The three arguments follow the synchronous method's parameter order.
        Me.InvokeAsync("fensavo_export_active_sf", New Object() {company_id, company_key, machine_id}, Me.fensavo_export_active_sfOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_export_active_sfOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_export_active_sfCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_export_active_sfCompleted(Me, New fensavo_export_active_sfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_test_JSON_event", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_test_JSON_event(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Sends only the two company arguments and returns a Boolean from the reply.
        Dim results() As Object = Me.Invoke("fensavo_test_JSON_event", New Object() {company_id, company_key})
        ' An empty first result converts to False, as CType of Nothing to Boolean does in VB.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_test_JSON_event(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult is the only handle for getting the Boolean back later through
        ' Endfensavo_test_JSON_event.
        Return Me.BeginInvoke("fensavo_test_JSON_event", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_test_JSON_event(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads and converts the Boolean from the first result slot, as in the blocking call.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_test_JSON_eventAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_test_JSON_eventAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_test_JSON_eventAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Callback setup follows the same lazy rule as for every other operation in this class.
        If (Me.fensavo_test_JSON_eventOperationCompleted Is Nothing) Then
            Me.fensavo_test_JSON_eventOperationCompleted = AddressOf Me.Onfensavo_test_JSON_eventOperationCompleted
        End If
        ' The completion is reported through the event raised by the private handler below, not
        ' through a return value.
        Me.InvokeAsync("fensavo_test_JSON_event", New Object() {company_id, company_key}, Me.fensavo_test_JSON_eventOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_test_JSON_eventOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the Boolean result and any error never reach calling code.
        If (Not (Me.fensavo_test_JSON_eventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_test_JSON_eventCompleted(Me, New fensavo_test_JSON_eventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_fetch_SF334_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_fetch_SF334_info(ByVal company_id As String, ByVal company_key As String, ByVal sscc As String) As System.Data.DataSet
        ' sscc is the third argument after the two company values, and the reply is deserialized
        ' into a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_fetch_SF334_info", New Object() {company_id, company_key, sscc})
        ' A Nothing reply stays Nothing after this cast, so callers must test for it before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_fetch_SF334_info(ByVal company_id As String, ByVal company_key As String, ByVal sscc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list company_id, company_key and sscc in that order, matching the
        ' attributed method.
        Return Me.BeginInvoke("fensavo_fetch_SF334_info", New Object() {company_id, company_key, sscc}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_fetch_SF334_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows a server fault here, so the DataSet is returned only when the request
        ' succeeded.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_fetch_SF334_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal sscc As String)
        ' Forwards to the full overload with Nothing as the user state.
        Me.fensavo_fetch_SF334_infoAsync(company_id, company_key, sscc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_fetch_SF334_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal sscc As String, ByVal userState As Object)
        ' The first async call creates the callback and every later call reuses it.
        If (Me.fensavo_fetch_SF334_infoOperationCompleted Is Nothing) Then
            Me.fensavo_fetch_SF334_infoOperationCompleted = AddressOf Me.Onfensavo_fetch_SF334_infoOperationCompleted
        End If
        ' The same three-element payload as the blocking path.
        Me.InvokeAsync("fensavo_fetch_SF334_info", New Object() {company_id, company_key, sscc}, Me.fensavo_fetch_SF334_infoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_fetch_SF334_infoOperationCompleted(ByVal arg As Object)
        ' The DataSet reply is passed on only if a handler is attached.
        If (Not (Me.fensavo_fetch_SF334_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_fetch_SF334_infoCompleted(Me, New fensavo_fetch_SF334_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_SF338_get_scrapreasons_by_category", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_SF338_get_scrapreasons_by_category(ByVal company_id As String, ByVal company_key As String, ByVal bolScrap As Boolean, ByVal bolDeviation As Boolean) As System.Data.DataSet
        ' bolScrap and bolDeviation are boxed Booleans sent as separate elements after the company
        ' values, for example True and False go out as {company_id, company_key, True, False}.
        Dim results() As Object = Me.Invoke("fensavo_SF338_get_scrapreasons_by_category", New Object() {company_id, company_key, bolScrap, bolDeviation})
        ' The first result element is cast back to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_SF338_get_scrapreasons_by_category(ByVal company_id As String, ByVal company_key As String, ByVal bolScrap As Boolean, ByVal bolDeviation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The two Boolean flags share one type, so swapping their order would still compile while
        ' sending each value to the other element.
        Return Me.BeginInvoke("fensavo_SF338_get_scrapreasons_by_category", New Object() {company_id, company_key, bolScrap, bolDeviation}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_SF338_get_scrapreasons_by_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet from the finished request or rethrows its failure.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_SF338_get_scrapreasons_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolScrap As Boolean, ByVal bolDeviation As Boolean)
        ' Keeps both flags and adds a Nothing user state.
        Me.fensavo_SF338_get_scrapreasons_by_categoryAsync(company_id, company_key, bolScrap, bolDeviation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_SF338_get_scrapreasons_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolScrap As Boolean, ByVal bolDeviation As Boolean, ByVal userState As Object)
        ' Uses its own callback field, separate from those of the other operations.
        If (Me.fensavo_SF338_get_scrapreasons_by_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_SF338_get_scrapreasons_by_categoryOperationCompleted = AddressOf Me.Onfensavo_SF338_get_scrapreasons_by_categoryOperationCompleted
        End If
        ' The four-element array must keep the same flag order as the synchronous method's
        ' parameters.
        Me.InvokeAsync("fensavo_SF338_get_scrapreasons_by_category", New Object() {company_id, company_key, bolScrap, bolDeviation}, Me.fensavo_SF338_get_scrapreasons_by_categoryOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_SF338_get_scrapreasons_by_categoryOperationCompleted(ByVal arg As Object)
        ' If nobody handles the event, the reply is discarded.
        If (Not (Me.fensavo_SF338_get_scrapreasons_by_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_SF338_get_scrapreasons_by_categoryCompleted(Me, New fensavo_SF338_get_scrapreasons_by_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_sf348_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_sf348_data(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' card_no is the third argument and the reply is read as a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_sf348_data", New Object() {company_id, company_key, card_no})
        ' The reference cast passes Nothing through and throws on any other type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_sf348_data(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order matches the blocking call, so both paths send the same request body.
        Return Me.BeginInvoke("fensavo_get_sf348_data", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_sf348_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is taken from the first slot of the completed call's results.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sf348_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        ' The short overload leaves the user state as Nothing.
        Me.fensavo_get_sf348_dataAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sf348_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' Sets the callback field once before its first use.
        If (Me.fensavo_get_sf348_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf348_dataOperationCompleted = AddressOf Me.Onfensavo_get_sf348_dataOperationCompleted
        End If
        ' Passes card_no in third position, as in the other two call paths.
        Me.InvokeAsync("fensavo_get_sf348_data", New Object() {company_id, company_key, card_no}, Me.fensavo_get_sf348_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_sf348_dataOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached, and the error is passed along with
        ' any result.
        If (Not (Me.fensavo_get_sf348_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sf348_dataCompleted(Me, New fensavo_get_sf348_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_pelrobex_test", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_pelrobex_test(ByVal strTest As String) As Boolean
        ' The only argument is strTest; unlike most operations here, no company_id or company_key
        ' is sent.
        Dim results() As Object = Me.Invoke("fensavo_pelrobex_test", New Object() {strTest})
        ' A Nothing first result converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_pelrobex_test(ByVal strTest As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A one-element argument array; the callback and state go to the base class outside the
        ' SOAP body.
        Return Me.BeginInvoke("fensavo_pelrobex_test", New Object() {strTest}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_pelrobex_test(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any failure of the request is rethrown here before the Boolean conversion.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_pelrobex_testAsync(ByVal strTest As String)
        ' Delegates with a Nothing user state.
        Me.fensavo_pelrobex_testAsync(strTest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_pelrobex_testAsync(ByVal strTest As String, ByVal userState As Object)
        ' Creates the callback for this operation on the first async call only.
        If (Me.fensavo_pelrobex_testOperationCompleted Is Nothing) Then
            Me.fensavo_pelrobex_testOperationCompleted = AddressOf Me.Onfensavo_pelrobex_testOperationCompleted
        End If
        ' Sends the single strTest element, matching the one parameter of the blocking call.
        Me.InvokeAsync("fensavo_pelrobex_test", New Object() {strTest}, Me.fensavo_pelrobex_testOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_pelrobex_testOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result is dropped.
        If (Not (Me.fensavo_pelrobex_testCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_pelrobex_testCompleted(Me, New fensavo_pelrobex_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/verify_SF326_stop_code_test", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function verify_SF326_stop_code_test(ByVal strStop_code As String, ByVal company_id As String) As Boolean
        ' Argument order is strStop_code first and company_id second, the reverse of the usual
        ' company-first layout, and no company_key is sent.
        Dim results() As Object = Me.Invoke("verify_SF326_stop_code_test", New Object() {strStop_code, company_id})
        ' An empty reply value reads as False after this conversion.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginverify_SF326_stop_code_test(ByVal strStop_code As String, ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps strStop_code before company_id; putting them in the usual company-first order
        ' would swap the values on the wire, since both are strings.
        Return Me.BeginInvoke("verify_SF326_stop_code_test", New Object() {strStop_code, company_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endverify_SF326_stop_code_test(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any fault from the finished request before converting the Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub verify_SF326_stop_code_testAsync(ByVal strStop_code As String, ByVal company_id As String)
        ' Passes both strings in the same order with a Nothing user state.
        Me.verify_SF326_stop_code_testAsync(strStop_code, company_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub verify_SF326_stop_code_testAsync(ByVal strStop_code As String, ByVal company_id As String, ByVal userState As Object)
        ' The callback points to Onverify_SF326_stop_code_testOperationCompleted and is created
        ' only once.
        If (Me.verify_SF326_stop_code_testOperationCompleted Is Nothing) Then
            Me.verify_SF326_stop_code_testOperationCompleted = AddressOf Me.Onverify_SF326_stop_code_testOperationCompleted
        End If
        ' The two-element payload keeps the stop code first, matching the attributed synchronous
        ' method.
        Me.InvokeAsync("verify_SF326_stop_code_test", New Object() {strStop_code, company_id}, Me.verify_SF326_stop_code_testOperationCompleted, userState)
    End Sub
    
End Class
