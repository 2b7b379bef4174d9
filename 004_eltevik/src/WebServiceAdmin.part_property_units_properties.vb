Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_delete_part_setting_part_property", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Invoke finds the SOAP action and namespaces by looking up this name on the class, so
            ' the string must equal this method's name; a SOAP fault returned by the server comes
            ' out here as a thrown exception, not as a False result.
            Dim results() As Object = Me.Invoke("fensavo_delete_part_setting_part_property", New Object() {company_id, company_key, record_no})
            ' The wrapped response holds a single return value at index 0; if it is Nothing, VB's
            ' conversion yields False, so an absent value cannot be told apart from a false reply.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three values without blocking; callback and asyncState ride on the
            ' returned IAsyncResult, and the reply is read only when that object is passed to
            ' Endfensavo_delete_part_setting_part_property.
            Return Me.BeginInvoke("fensavo_delete_part_setting_part_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_part_setting_part_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks if the call is still running and rethrows any failure from it, so
            ' errors of the Begin/End path surface here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unwrapping as the blocking form: element 0 converted to Boolean.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with a Nothing user state, so handlers of the completed event cannot tell
            ' overlapping calls of this operation apart by their state.
            Me.fensavo_delete_part_setting_part_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate is created on the first async call only and reused by every later one
            ' on this instance, so all completions of this operation reach the same private
            ' handler.
            If (Me.fensavo_delete_part_setting_part_propertyOperationCompleted Is Nothing) Then
                ' Pointing at the private handler instead of the event lets the handler turn the
                ' base class's InvokeCompletedEventArgs into this operation's own event-args type.
                Me.fensavo_delete_part_setting_part_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_part_setting_part_propertyOperationCompleted
            End If
            ' InvokeAsync returns at once; when the call finishes the base class calls the
            ' delegate, on the synchronization context that was current here when one exists, such
            ' as a UI thread.
            Me.InvokeAsync("fensavo_delete_part_setting_part_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_part_setting_part_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished async call of this operation, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_delete_part_setting_part_propertyOperationCompleted(ByVal arg As Object)
            ' The event's compiler-generated backing field is Nothing while no handler is
            ' attached; then the completion, including any error it carries, is dropped without
            ' notice.
            If (Not (Me.fensavo_delete_part_setting_part_propertyCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs
                ' boxed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw reply array; Error, Cancelled and UserState are passed
                ' through unchanged, so a handler should check Error before reading any result.
                RaiseEvent fensavo_delete_part_setting_part_propertyCompleted(Me, New fensavo_delete_part_setting_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_update_part_setting_part_property_16_1_121", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_part_setting_part_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String) As Boolean
            ' The DataSet is serialized into the request as XML alongside the other values; the
            ' order must stay identifiers first, then data, then employee, matching the parameter
            ' list above.
            Dim results() As Object = Me.Invoke("fensavo_update_part_setting_part_property_16_1_121", New Object() {company_id, company_key, data, employee})
            ' A Nothing result converts to False, as with the other Boolean operations here.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_part_setting_part_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same four-element array as the blocking form; callback and asyncState are
            ' handed back through the IAsyncResult, not sent to the server.
            Return Me.BeginInvoke("fensavo_update_part_setting_part_property_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_part_setting_part_property_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult returned by
            ' Beginfensavo_update_part_setting_part_property_16_1_121; EndInvoke rethrows any
            ' failure of that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the service's Boolean reply; Nothing becomes False.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String)
            ' Shorter overload that passes Nothing as the user state.
            Me.fensavo_update_part_setting_part_property_16_1_121Async(company_id, company_key, data, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal userState As Object)
            ' Same once-only delegate setup as the other operations; the field is shared by every
            ' async call of this operation on this instance.
            If (Me.fensavo_update_part_setting_part_property_16_1_121OperationCompleted Is Nothing) Then
                ' Binds the shared delegate to the private completion handler below.
                Me.fensavo_update_part_setting_part_property_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_part_setting_part_property_16_1_121OperationCompleted
            End If
            ' The name string here must stay identical to the ones in Invoke and BeginInvoke,
            ' since all three resolve the same method metadata and SOAP action.
            Me.InvokeAsync("fensavo_update_part_setting_part_property_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_part_setting_part_property_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an async update finishes, with arg holding the outcome.
        ''' </summary>
        Private Sub Onfensavo_update_part_setting_part_property_16_1_121OperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is discarded, so a failed update started through the
            ' Async overloads goes unnoticed unless a handler is attached first.
            If (Not (Me.fensavo_update_part_setting_part_property_16_1_121CompletedEvent) Is Nothing) Then
                ' Unboxes the base class's completion data so its parts can be copied into the
                ' typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event on the thread the base class used for the callback, passing the
                ' reply array, error, cancellation flag and caller's user state.
                RaiseEvent fensavo_update_part_setting_part_property_16_1_121Completed(Me, New fensavo_update_part_setting_part_property_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_delete_part_property", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_part_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' This has the same argument list as fensavo_delete_part_setting_part_property. Only
            ' the name string decides which operation runs, so a wrong string still compiles and
            ' runs against the other operation.
            Dim results() As Object = Me.Invoke("fensavo_delete_part_property", New Object() {company_id, company_key, record_no})
            ' Element 0 is converted to Boolean; Nothing becomes False.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_part_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same delete; the three arguments keep the order
            ' company_id, company_key, record_no.
            Return Me.BeginInvoke("fensavo_delete_part_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_part_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the reply arrives if the call has not yet finished, and rethrows a
            ' failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the single Boolean reply the same way as the blocking form.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates to the four-argument overload with no user state.
            Me.fensavo_delete_part_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is created lazily and then reused for every async delete of
            ' this kind on this instance.
            If (Me.fensavo_delete_part_propertyOperationCompleted Is Nothing) Then
                ' The handler bound here is the private method that raises
                ' fensavo_delete_part_propertyCompleted.
                Me.fensavo_delete_part_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_part_propertyOperationCompleted
            End If
            ' Must use the same operation name as the blocking and Begin forms; a mismatch would
            ' send a different SOAP action with identical arguments.
            Me.InvokeAsync("fensavo_delete_part_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_part_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives each finished async delete from the base class.
        ''' </summary>
        Private Sub Onfensavo_delete_part_propertyOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached; the outcome is then lost.
            If (Not (Me.fensavo_delete_part_propertyCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data typed as Object, so it is cast back
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancellation flag and user state into the typed args
                ' without inspecting them.
                RaiseEvent fensavo_delete_part_propertyCompleted(Me, New fensavo_delete_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_part_property_units", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_property_units(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two identifying values are sent; this operation takes no filter or record
            ' arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_part_property_units", New Object() {company_id, company_key})
            ' The reply DataSet is returned as received; if element 0 is Nothing the cast gives
            ' Nothing rather than throwing, so callers should check before reading its tables.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_part_property_units(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the two-argument request; the DataSet is only available after the matching
            ' End call.
            Return Me.BeginInvoke("fensavo_get_part_property_units", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_part_property_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the call started by Beginfensavo_get_part_property_units.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form; a Nothing reply stays Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_property_unitsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as user state to the full overload.
            Me.fensavo_get_part_property_unitsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_property_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates the completion delegate once and reuses it afterwards.
            If (Me.fensavo_get_part_property_unitsOperationCompleted Is Nothing) Then
                ' Routes completions to the private handler that raises
                ' fensavo_get_part_property_unitsCompleted.
                Me.fensavo_get_part_property_unitsOperationCompleted = AddressOf Me.Onfensavo_get_part_property_unitsOperationCompleted
            End If
            ' Returns immediately; the DataSet reaches the caller only through the completed
            ' event's args.
            Me.InvokeAsync("fensavo_get_part_property_units", New Object() {company_id, company_key}, Me.fensavo_get_part_property_unitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class with the outcome of an async units request.
        ''' </summary>
        Private Sub Onfensavo_get_part_property_unitsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody has subscribed, so the fetched data is
            ' discarded.
            If (Not (Me.fensavo_get_part_property_unitsCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is handed over unread; any conversion to DataSet happens in the
                ' event-args type.
                RaiseEvent fensavo_get_part_property_unitsCompleted(Me, New fensavo_get_part_property_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_available_property_parts", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_property_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer) As System.Data.DataSet
            ' part_property_record_link is the third element; being an Integer it is always sent
            ' as a number and can never be omitted or Nothing.
            Dim results() As Object = Me.Invoke("fensavo_get_available_property_parts", New Object() {company_id, company_key, part_property_record_link})
            ' Returns the reply DataSet as is; a Nothing element 0 yields Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_available_property_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking form, with callback and asyncState kept for
            ' the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_available_property_parts", New Object() {company_id, company_key, part_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_available_property_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the request begun by Beginfensavo_get_available_property_parts and
            ' rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element 0 to DataSet the same way as the blocking form.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_property_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer)
            ' Forwards with a Nothing user state.
            Me.fensavo_get_available_property_partsAsync(company_id, company_key, part_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_property_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer, ByVal userState As Object)
            ' Once-only creation of the completion delegate for this operation.
            If (Me.fensavo_get_available_property_partsOperationCompleted Is Nothing) Then
                ' Binds it to the private handler that raises
                ' fensavo_get_available_property_partsCompleted.
                Me.fensavo_get_available_property_partsOperationCompleted = AddressOf Me.Onfensavo_get_available_property_partsOperationCompleted
            End If
            ' The three values must keep the same order as in the blocking call, since they are
            ' serialized by position.
            Me.InvokeAsync("fensavo_get_available_property_parts", New Object() {company_id, company_key, part_property_record_link}, Me.fensavo_get_available_property_partsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles every finished async request for available parts.
        ''' </summary>
        Private Sub Onfensavo_get_available_property_partsOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and the reply is dropped.
            If (Not (Me.fensavo_get_available_property_partsCompletedEvent) Is Nothing) Then
                ' Casts the base class's completion data back to its real type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results, error, cancellation flag and user state into the typed
                ' event args.
                RaiseEvent fensavo_get_available_property_partsCompleted(Me, New fensavo_get_available_property_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_selected_property_parts", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_property_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer) As System.Data.DataSet
            ' This has the same signature and argument order as
            ' fensavo_get_available_property_parts, with only the operation name differing. Keep
            ' the name strings in all four entry points consistent when copying between them.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_property_parts", New Object() {company_id, company_key, part_property_record_link})
            ' Element 0 is returned as a DataSet; Nothing stays Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_selected_property_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same three values; the result is read through
            ' Endfensavo_get_selected_property_parts.
            Return Me.BeginInvoke("fensavo_get_selected_property_parts", New Object() {company_id, company_key, part_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_selected_property_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and finishes the call, rethrowing any failure that occurred.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking form.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_property_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer)
            ' Supplies Nothing as the user state.
            Me.fensavo_get_selected_property_partsAsync(company_id, company_key, part_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_property_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_property_record_link As Integer, ByVal userState As Object)
            ' The delegate field is filled on first use only and reused afterwards.
            If (Me.fensavo_get_selected_property_partsOperationCompleted Is Nothing) Then
                ' Points it at the handler that raises
                ' fensavo_get_selected_property_partsCompleted.
                Me.fensavo_get_selected_property_partsOperationCompleted = AddressOf Me.Onfensavo_get_selected_property_partsOperationCompleted
            End If
            ' Sends the same three values by position as the other two entry points.
            Me.InvokeAsync("fensavo_get_selected_property_parts", New Object() {company_id, company_key, part_property_record_link}, Me.fensavo_get_selected_property_partsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives each completed async request for selected parts.
        ''' </summary>
        Private Sub Onfensavo_get_selected_property_partsOperationCompleted(ByVal arg As Object)
            ' Raises the event only if a handler is attached; otherwise the reply is discarded.
            If (Not (Me.fensavo_get_selected_property_partsCompletedEvent) Is Nothing) Then
                ' Casts arg to the completion data type that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the base class's results, error, cancellation flag
                ' and user state.
                RaiseEvent fensavo_get_selected_property_partsCompleted(Me, New fensavo_get_selected_property_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_part_properties", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_properties(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two identifying values and expects a DataSet back.
            Dim results() As Object = Me.Invoke("fensavo_get_part_properties", New Object() {company_id, company_key})
            ' If element 0 is Nothing the cast returns Nothing, so an empty reply shows up as
            ' Nothing, not as an empty DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_part_properties(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same two-argument request without blocking.
            Return Me.BeginInvoke("fensavo_get_part_properties", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_part_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call begun by Beginfensavo_get_part_properties, rethrowing a failure if one
            ' occurred.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking form.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with no user state.
            Me.fensavo_get_part_propertiesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate only when the field is still Nothing.
            If (Me.fensavo_get_part_propertiesOperationCompleted Is Nothing) Then
                ' The delegate targets the private handler that raises
                ' fensavo_get_part_propertiesCompleted.
                Me.fensavo_get_part_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_part_propertiesOperationCompleted
            End If
            ' Starts the async call and returns; the DataSet arrives through the completed event.
            Me.InvokeAsync("fensavo_get_part_properties", New Object() {company_id, company_key}, Me.fensavo_get_part_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class for each finished async request.
        ''' </summary>
        Private Sub Onfensavo_get_part_propertiesOperationCompleted(ByVal arg As Object)
            ' With no handler attached the outcome is ignored.
            If (Not (Me.fensavo_get_part_propertiesCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state into the typed args.
                RaiseEvent fensavo_get_part_propertiesCompleted(Me, New fensavo_get_part_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_update_property_16_1_64", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_property_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String) As Boolean
            ' Nine values go out by position: identifiers at 0 and 1, record_no at 2, then
            ' description 3, property_group_record_link 4, view_order 5, unit 6, field_length 7
            ' and note 8; reordering the array would put values in the wrong request fields.
            Dim results() As Object = Me.Invoke("fensavo_update_property_16_1_64", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note})
            ' Element 0 converts to Boolean; a Nothing reply reads as False.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_property_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same nine-element array; callback and asyncState are not part of the
            ' request.
            Return Me.BeginInvoke("fensavo_update_property_16_1_64", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_property_16_1_64(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Finishes the call started by Beginfensavo_update_property_16_1_64 and rethrows its
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply to Boolean as the blocking form does.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_property_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String)
            ' Passes all nine values on with a Nothing user state.
            Me.fensavo_update_property_16_1_64Async(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_property_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal userState As Object)
            ' Lazily creates the delegate the first time an async update runs on this instance.
            If (Me.fensavo_update_property_16_1_64OperationCompleted Is Nothing) Then
                ' Ties completions to the private handler that raises
                ' fensavo_update_property_16_1_64Completed.
                Me.fensavo_update_property_16_1_64OperationCompleted = AddressOf Me.Onfensavo_update_property_16_1_64OperationCompleted
            End If
            ' The array order must match the one used by the blocking and Begin forms so the same
            ' fields reach the server.
            Me.InvokeAsync("fensavo_update_property_16_1_64", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note}, Me.fensavo_update_property_16_1_64OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles each finished async property update.
        ''' </summary>
        Private Sub Onfensavo_update_property_16_1_64OperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler exists; otherwise success or failure goes
            ' unreported.
            If (Not (Me.fensavo_update_property_16_1_64CompletedEvent) Is Nothing) Then
                ' Restores the completion data's type from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancellation flag and user state into the typed args.
                RaiseEvent fensavo_update_property_16_1_64Completed(Me, New fensavo_update_property_16_1_64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_properties", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_properties(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two identifying values; all selection is left to the service.
            Dim results() As Object = Me.Invoke("fensavo_get_properties", New Object() {company_id, company_key})
            ' Returns the reply DataSet; Nothing stays Nothing rather than causing an exception.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_properties(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same request and returns an IAsyncResult for Endfensavo_get_properties.
            Return Me.BeginInvoke("fensavo_get_properties", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply if needed and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking form.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_propertiesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a Nothing user state.
            Me.fensavo_get_propertiesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Fills the delegate field on the first async call only.
            If (Me.fensavo_get_propertiesOperationCompleted Is Nothing) Then
                ' Binds it to the handler that raises fensavo_get_propertiesCompleted.
                Me.fensavo_get_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_propertiesOperationCompleted
            End If
            ' Returns immediately; the data comes back only through the completed event.
            Me.InvokeAsync("fensavo_get_properties", New Object() {company_id, company_key}, Me.fensavo_get_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an async properties request finishes.
        ''' </summary>
        Private Sub Onfensavo_get_propertiesOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_get_propertiesCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply array and status into the typed event args unchanged.
                RaiseEvent fensavo_get_propertiesCompleted(Me, New fensavo_get_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_create_property_16_1_64", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_property_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String) As Boolean
            ' Eight values go out, with no record_no: description sits at index 2 here, whereas
            ' the update call places record_no at index 2 and description at index 3, so the two
            ' arrays are not interchangeable.
            Dim results() As Object = Me.Invoke("fensavo_create_property_16_1_64", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note})
            ' Only a Boolean comes back; this call returns no identifier for the created record.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_property_16_1_64(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight-element array as the blocking form, with callback and asyncState kept for
            ' the IAsyncResult.
            Return Me.BeginInvoke("fensavo_create_property_16_1_64", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_property_16_1_64(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Finishes the call begun by Beginfensavo_create_property_16_1_64, rethrowing any
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply to Boolean; Nothing reads as False.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_property_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String)
            ' Forwards all eight values with no user state.
            Me.fensavo_create_property_16_1_64Async(company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_property_16_1_64Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance and reuses it afterwards.
            If (Me.fensavo_create_property_16_1_64OperationCompleted Is Nothing) Then
                ' Targets the private handler that raises
                ' fensavo_create_property_16_1_64Completed.
                Me.fensavo_create_property_16_1_64OperationCompleted = AddressOf Me.Onfensavo_create_property_16_1_64OperationCompleted
            End If
            ' Must keep the same argument order and name string as the other two create entry
            ' points.
            Me.InvokeAsync("fensavo_create_property_16_1_64", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note}, Me.fensavo_create_property_16_1_64OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives each finished async create.
        ''' </summary>
        Private Sub Onfensavo_create_property_16_1_64OperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is dropped.
            If (Not (Me.fensavo_create_property_16_1_64CompletedEvent) Is Nothing) Then
                ' Unboxes the completion data supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state into the typed args.
                RaiseEvent fensavo_create_property_16_1_64Completed(Me, New fensavo_create_property_16_1_64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example/adminws/fensavo_get_property_group", RequestNamespace:="http://webservice.example/adminws/", ResponseNamespace:="http://webservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_property_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two identifying values and expects a DataSet back.
            Dim results() As Object = Me.Invoke("fensavo_get_property_group", New Object() {company_id, company_key})
            ' Returns the DataSet as received; a Nothing element 0 yields Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_property_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the request without blocking; read the result with
            ' Endfensavo_get_property_group.
            Return Me.BeginInvoke("fensavo_get_property_group", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_property_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply if needed and rethrows a failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking form.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_property_groupAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as the user state.
            Me.fensavo_get_property_groupAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates the completion delegate on the first async call.
            If (Me.fensavo_get_property_groupOperationCompleted Is Nothing) Then
                ' Routes completions to the handler that raises
                ' fensavo_get_property_groupCompleted.
                Me.fensavo_get_property_groupOperationCompleted = AddressOf Me.Onfensavo_get_property_groupOperationCompleted
            End If
            ' Starts the call and returns at once; the group data arrives through the completed
            ' event.
            Me.InvokeAsync("fensavo_get_property_group", New Object() {company_id, company_key}, Me.fensavo_get_property_groupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class for each finished async group request.
        ''' </summary>
        Private Sub Onfensavo_get_property_groupOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached, so the reply is lost.
            If (Not (Me.fensavo_get_property_groupCompletedEvent) Is Nothing) Then
                ' Casts arg back to the completion data type used by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed event args from the raw results, error, cancellation flag and
                ' user state.
                RaiseEvent fensavo_get_property_groupCompleted(Me, New fensavo_get_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
