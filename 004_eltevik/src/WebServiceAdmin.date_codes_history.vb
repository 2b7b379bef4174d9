' Client methods that send six administrative operations to a SOAP web service over HTTP:
' updating, saving and deleting date-code records, rebuilding history for a machine and date
' range, and fetching stop reasons and per-day history as DataSets. Each operation has three forms
' that all make the same remote call: a blocking call through Invoke, a Begin/End pair built on
' BeginInvoke and EndInvoke, and an Async overload pair that uses InvokeAsync and reports through
' a Completed event. Every form of an operation sends the same positional argument array. The
' reply comes back as an object array with the return value at index 0, followed by any ByRef
' values. The event-based form keeps one completion delegate per operation on the instance,
' created on first use and reused afterwards.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_update_BELVOZA_date_codes", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByRef code As String, ByVal record_no As Integer, ByVal selection As Boolean) As Boolean
        ' Invoke finds the SOAP settings through the method named by the string, so that name must
        ' match this method and the array must follow its parameter order. Because code is ByRef,
        ' its current value is sent in the request. A SOAP fault surfaces here as an exception,
        ' and code then keeps the value the caller passed.
        Dim results() As Object = Me.Invoke("fensavo_update_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, record_no, selection})
        ' The reply puts the Boolean return first and ByRef values after it, in parameter order,
        ' so index 1 is the code the service sent back. For example, a reply array of {True, X}
        ' sets code to X and returns True.
        code = CType(results(1),String)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal record_no As Integer, ByVal selection As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Here code is sent as input only. The code the service returns reaches the caller through
        ' the ByRef parameter of Endfensavo_update_BELVOZA_date_codes.
        Return Me.BeginInvoke("fensavo_update_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, record_no, selection}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_BELVOZA_date_codes(ByVal asyncResult As System.IAsyncResult, ByRef code As String) As Boolean
        ' EndInvoke waits for the call started by Beginfensavo_update_BELVOZA_date_codes on this
        ' instance and rethrows any error that call raised.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The array has the same layout as in the blocking call, so index 1 holds the returned
        ' code.
        code = CType(results(1),String)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal record_no As Integer, ByVal selection As Boolean)
        ' Passing Nothing as userState means a Completed handler cannot tell this call apart from
        ' others started the same way.
        Me.fensavo_update_BELVOZA_date_codesAsync(company_id, company_key, year, month, code, record_no, selection, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal record_no As Integer, ByVal selection As Boolean, ByVal userState As Object)
        ' The completion delegate is built once per instance and reused by every later
        ' asynchronous call of this operation.
        If (Me.fensavo_update_BELVOZA_date_codesOperationCompleted Is Nothing) Then
            Me.fensavo_update_BELVOZA_date_codesOperationCompleted = AddressOf Me.Onfensavo_update_BELVOZA_date_codesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it calls the delegate with an
        ' InvokeCompletedEventArgs. The returned code is not written back to any variable; it
        ' travels at index 1 of the results that reach the Completed event.
        Me.InvokeAsync("fensavo_update_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, record_no, selection}, Me.fensavo_update_BELVOZA_date_codesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped library callback into this operation's typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_update_BELVOZA_date_codesOperationCompleted(ByVal arg As Object)
        ' The event's compiler-generated backing field is Nothing when no handler is attached. In
        ' that case the reply, including any error it carries, is dropped without notice.
        If (Not (Me.fensavo_update_BELVOZA_date_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so handlers read
            ' values in the same array layout as the blocking call.
            RaiseEvent fensavo_update_BELVOZA_date_codesCompleted(Me, New fensavo_update_BELVOZA_date_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_save_BELVOZA_date_codes", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByRef code As String, ByVal selection As Boolean) As Boolean
        ' Same shape as the update call but without record_no. The six entries must stay in this
        ' method's parameter order, because Invoke serializes them by position.
        Dim results() As Object = Me.Invoke("fensavo_save_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, selection})
        ' Index 1 is the code returned by the service. It replaces the caller's value only after
        ' Invoke succeeds.
        code = CType(results(1),String)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal selection As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' code is input only here. Read the returned code through
        ' Endfensavo_save_BELVOZA_date_codes.
        Return Me.BeginInvoke("fensavo_save_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, selection}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_BELVOZA_date_codes(ByVal asyncResult As System.IAsyncResult, ByRef code As String) As Boolean
        ' Blocks until the call begun by Beginfensavo_save_BELVOZA_date_codes finishes and
        ' rethrows its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The ByRef code is filled from the same position used by the blocking form.
        code = CType(results(1),String)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal selection As Boolean)
        ' Delegates to the full overload with no userState.
        Me.fensavo_save_BELVOZA_date_codesAsync(company_id, company_key, year, month, code, selection, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal year As Integer, ByVal month As Integer, ByVal code As String, ByVal selection As Boolean, ByVal userState As Object)
        ' Created on first use; later calls reuse the stored delegate.
        If (Me.fensavo_save_BELVOZA_date_codesOperationCompleted Is Nothing) Then
            Me.fensavo_save_BELVOZA_date_codesOperationCompleted = AddressOf Me.Onfensavo_save_BELVOZA_date_codesOperationCompleted
        End If
        ' Only the code value is sent here. The service's returned code is read from index 1 of
        ' the Completed event's results.
        Me.InvokeAsync("fensavo_save_BELVOZA_date_codes", New Object() {company_id, company_key, year, month, code, selection}, Me.fensavo_save_BELVOZA_date_codesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes and forwards the outcome to subscribers of the save Completed
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_save_BELVOZA_date_codesOperationCompleted(ByVal arg As Object)
        ' With no subscribers, nothing is raised and any error from the call goes unseen.
        If (Not (Me.fensavo_save_BELVOZA_date_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's completion data in the operation-specific args type without
            ' changing any of it.
            RaiseEvent fensavo_save_BELVOZA_date_codesCompleted(Me, New fensavo_save_BELVOZA_date_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_BELVOZA_date_notes", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_BELVOZA_date_notes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selection As Boolean) As Boolean
        ' No parameter is ByRef, so the reply array is read only at index 0, the Boolean outcome.
        Dim results() As Object = Me.Invoke("fensavo_delete_BELVOZA_date_notes", New Object() {company_id, company_key, record_no, selection})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_BELVOZA_date_notes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selection As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Any failure is reported at Endfensavo_delete_BELVOZA_date_notes, not here.
        Return Me.BeginInvoke("fensavo_delete_BELVOZA_date_notes", New Object() {company_id, company_key, record_no, selection}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_BELVOZA_date_notes(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Takes the IAsyncResult from Beginfensavo_delete_BELVOZA_date_notes; this is where a
        ' failure of that call is thrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Only the Boolean outcome is present in the reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_BELVOZA_date_notesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selection As Boolean)
        ' Starts the call with userState set to Nothing.
        Me.fensavo_delete_BELVOZA_date_notesAsync(company_id, company_key, record_no, selection, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_BELVOZA_date_notesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal selection As Boolean, ByVal userState As Object)
        ' Stores the callback on first use so later calls do not build a new delegate.
        If (Me.fensavo_delete_BELVOZA_date_notesOperationCompleted Is Nothing) Then
            Me.fensavo_delete_BELVOZA_date_notesOperationCompleted = AddressOf Me.Onfensavo_delete_BELVOZA_date_notesOperationCompleted
        End If
        ' The four values are sent in parameter order; the outcome reaches subscribers through the
        ' delete Completed event.
        Me.InvokeAsync("fensavo_delete_BELVOZA_date_notes", New Object() {company_id, company_key, record_no, selection}, Me.fensavo_delete_BELVOZA_date_notesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the InvokeAsync callback to the delete Completed event.
    ''' </summary>
    Private Sub Onfensavo_delete_BELVOZA_date_notesOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.fensavo_delete_BELVOZA_date_notesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set when the call failed. Results should only be read when Error is Nothing
            ' and Cancelled is False.
            RaiseEvent fensavo_delete_BELVOZA_date_notesCompleted(Me, New fensavo_delete_BELVOZA_date_notesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_recreate_history", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_recreate_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByRef date_from As Date, ByVal date_to As Date, ByVal user As String) As Boolean
        ' date_from is sent with its current value and may be replaced from the reply. date_to,
        ' the machine range and user are input only.
        Dim results() As Object = Me.Invoke("fensavo_recreate_history", New Object() {company_id, company_key, machine_from, machine_to, date_from, date_to, user})
        ' CType unboxes index 1 to Date, so after a successful call date_from holds the date sent
        ' back by the service.
        date_from = CType(results(1),Date)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_recreate_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal date_from As Date, ByVal date_to As Date, ByVal user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' date_from is input only here. The returned date comes back through the ByRef parameter
        ' of Endfensavo_recreate_history.
        Return Me.BeginInvoke("fensavo_recreate_history", New Object() {company_id, company_key, machine_from, machine_to, date_from, date_to, user}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_recreate_history(ByVal asyncResult As System.IAsyncResult, ByRef date_from As Date) As Boolean
        ' Finishes the call started by Beginfensavo_recreate_history and rethrows any error from
        ' it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The returned date reaches the caller here, through the ByRef parameter.
        date_from = CType(results(1),Date)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_recreate_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal date_from As Date, ByVal date_to As Date, ByVal user As String)
        ' Forwards to the full overload with Nothing as userState.
        Me.fensavo_recreate_historyAsync(company_id, company_key, machine_from, machine_to, date_from, date_to, user, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_recreate_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal date_from As Date, ByVal date_to As Date, ByVal user As String, ByVal userState As Object)
        ' The delegate field is filled once and shared by all later calls on this instance.
        If (Me.fensavo_recreate_historyOperationCompleted Is Nothing) Then
            Me.fensavo_recreate_historyOperationCompleted = AddressOf Me.Onfensavo_recreate_historyOperationCompleted
        End If
        ' The returned date_from is available to handlers at index 1 of the results, not in the
        ' argument passed here.
        Me.InvokeAsync("fensavo_recreate_history", New Object() {company_id, company_key, machine_from, machine_to, date_from, date_to, user}, Me.fensavo_recreate_historyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the recreate-history Completed event when InvokeAsync reports back.
    ''' </summary>
    Private Sub Onfensavo_recreate_historyOperationCompleted(ByVal arg As Object)
        ' No handler means the outcome is discarded.
        If (Not (Me.fensavo_recreate_historyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results array, error, cancel flag and userState through unchanged.
            RaiseEvent fensavo_recreate_historyCompleted(Me, New fensavo_recreate_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_admin_get_available_stopreasons", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_admin_get_available_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Only three inputs and no ByRef parameters, so the DataSet is the only value in the
        ' reply.
        Dim results() As Object = Me.Invoke("fensavo_admin_get_available_stopreasons", New Object() {company_id, company_key, machine_id})
        ' The deserialized object is cast to DataSet; its tables and columns are whatever the
        ' service sends.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_admin_get_available_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here must be passed to
        ' Endfensavo_admin_get_available_stopreasons to get the DataSet or the error.
        Return Me.BeginInvoke("fensavo_admin_get_available_stopreasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_admin_get_available_stopreasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and rethrows a failure from the remote call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the DataSet, as in the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_admin_get_available_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Uses Nothing as userState.
        Me.fensavo_admin_get_available_stopreasonsAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_admin_get_available_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Creates the completion delegate only on the first asynchronous call.
        If (Me.fensavo_admin_get_available_stopreasonsOperationCompleted Is Nothing) Then
            Me.fensavo_admin_get_available_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_admin_get_available_stopreasonsOperationCompleted
        End If
        ' The DataSet arrives later at index 0 of the results passed to the Completed event.
        Me.InvokeAsync("fensavo_admin_get_available_stopreasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_admin_get_available_stopreasonsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the asynchronous outcome to the stop-reasons Completed event.
    ''' </summary>
    Private Sub Onfensavo_admin_get_available_stopreasonsOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the event is not raised.
        If (Not (Me.fensavo_admin_get_available_stopreasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw results array; the DataSet is at index 0.
            RaiseEvent fensavo_admin_get_available_stopreasonsCompleted(Me, New fensavo_admin_get_available_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_history_per_day", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_history_per_day(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the two company values and receives a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_history_per_day", New Object() {company_id, company_key})
        ' Casts the single reply entry to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_history_per_day(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the per-day history call; the result is read by Endfensavo_get_history_per_day.
        Return Me.BeginInvoke("fensavo_get_history_per_day", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_history_per_day(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply arrives and rethrows any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_history_per_dayAsync(ByVal company_id As String, ByVal company_key As String)
        ' Delegates with Nothing as userState.
        Me.fensavo_get_history_per_dayAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_history_per_dayAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazily stores the callback so every later call reuses it.
        If (Me.fensavo_get_history_per_dayOperationCompleted Is Nothing) Then
            Me.fensavo_get_history_per_dayOperationCompleted = AddressOf Me.Onfensavo_get_history_per_dayOperationCompleted
        End If
        ' Completion is reported through the per-day history Completed event.
        Me.InvokeAsync("fensavo_get_history_per_day", New Object() {company_id, company_key}, Me.fensavo_get_history_per_dayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the InvokeAsync callback argument into the typed per-day history event.
    ''' </summary>
    Private Sub Onfensavo_get_history_per_dayOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is subscribed.
        If (Not (Me.fensavo_get_history_per_dayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results, error, cancel flag and userState through unchanged.
            RaiseEvent fensavo_get_history_per_dayCompleted(Me, New fensavo_get_history_per_dayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
