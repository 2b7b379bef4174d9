' Client-side proxy methods for a SOAP web service, where remote operations are offered as a
' blocking call, a Begin/End pair built on IAsyncResult, and an ...Async overload pair that
' reports through a Completed event. Each form packs its arguments, in declared order, into an
' Object array and hands it with the operation name to the inherited SoapHttpClientProtocol. That
' base class writes a document/literal, wrapped request and returns the response values as an
' array whose element 0 is cast to the declared return type. The event form relies on
' per-operation class state: a completion delegate field created on first use and an event that
' receives results, error, cancellation flag and user state. A Begin call must be finished by the
' End of the same operation, and with Option Strict Off callers may pass arguments that narrow
' implicitly, so bad values fail at run time rather than at compile time.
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
        
        '''<remarks/>
        Public Function Beginfensavo_version_management_update_all_16_1_16(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once with an IAsyncResult that must later be handed to
            ' Endfensavo_version_management_update_all_16_1_16, where the Boolean and any failure
            ' surface. This method has no SOAP attribute of its own: BeginInvoke takes the request
            ' shape from the class member whose name matches the string, so the string must stay
            ' identical to that member's name.
            Return Me.BeginInvoke("fensavo_version_management_update_all_16_1_16", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_version_management_update_all_16_1_16(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the request finishes if it has not already, and rethrows any
            ' transport error or SOAP fault raised while it ran, so error handling belongs around
            ' this call rather than around the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the response array is the operation's return value; CType turns a
            ' Nothing there into False, so an absent value reads the same as a server answer of
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_update_all_16_1_16Async(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as the user state, so a Completed handler sees UserState = Nothing
            ' and cannot use it to tell overlapping calls of this operation apart.
            Me.fensavo_version_management_update_all_16_1_16Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_update_all_16_1_16Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call made on this instance and
            ' reused for every later one; it stays Nothing until then.
            If (Me.fensavo_version_management_update_all_16_1_16OperationCompleted Is Nothing) Then
                Me.fensavo_version_management_update_all_16_1_16OperationCompleted = AddressOf Me.Onfensavo_version_management_update_all_16_1_16OperationCompleted
            End If
            ' InvokeAsync returns before the response arrives; the outcome comes back only through
            ' the delegate, which the base class calls with an InvokeCompletedEventArgs, normally
            ' on the synchronization context that was current when this call was made (for a UI
            ' thread, that thread).
            Me.InvokeAsync("fensavo_version_management_update_all_16_1_16", New Object() {company_id, company_key}, Me.fensavo_version_management_update_all_16_1_16OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge between the base class callback and the public Completed event; it only rewraps
        ''' the library's event arguments into the operation-specific args type.
        ''' </summary>
        Private Sub Onfensavo_version_management_update_all_16_1_16OperationCompleted(ByVal arg As Object)
            ' The event's backing field is tested so that no args object is built when nobody has
            ' subscribed; RaiseEvent by itself would already skip an empty handler list, so this
            ' test saves only the allocation.
            If (Not (Me.fensavo_version_management_update_all_16_1_16CompletedEvent) Is Nothing) Then
                ' The callback registered through InvokeAsync receives InvokeCompletedEventArgs,
                ' so this cast holds for every completion the base class schedules.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged; when Error
                ' is set or Cancelled is True there is no usable return value, so handlers check
                ' those two before reading the result.
                RaiseEvent fensavo_version_management_update_all_16_1_16Completed(Me, New fensavo_version_management_update_all_16_1_16CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_version_management_updates", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_version_management_updates(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object) As Boolean
            ' Blocking call. The values must appear in the same order as this method's parameters,
            ' because Invoke maps array slots to the request elements declared by the method it
            ' finds through the name string. arlUpdates goes out as one element holding a
            ' sequence, and each item is written according to its runtime type, so items must be
            ' of types the XML serializer can write.
            Dim results() As Object = Me.Invoke("fensavo_version_management_updates", New Object() {company_id, company_key, arlUpdates})
            ' A SOAP fault from the server surfaces as an exception thrown by Invoke, never as a
            ' False here; False means the service itself answered False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_version_management_updates(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the same three values in the same order as the blocking form so both produce
            ' the same request; the callback fires when the response is ready and should call
            ' Endfensavo_version_management_updates to collect it.
            Return Me.BeginInvoke("fensavo_version_management_updates", New Object() {company_id, company_key, arlUpdates}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_version_management_updates(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult returned by Beginfensavo_version_management_updates;
            ' failures recorded while the request ran are rethrown here rather than at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positional read as the blocking form: element 0, cast to Boolean, with Nothing
            ' becoming False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updatesAsync(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object)
            ' Forwards to the overload below with no user state, which leaves the call without a
            ' caller-supplied tag in its Completed event.
            Me.fensavo_version_management_updatesAsync(company_id, company_key, arlUpdates, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updatesAsync(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so completions of different operations
            ' never share a handler or raise each other's events.
            If (Me.fensavo_version_management_updatesOperationCompleted Is Nothing) Then
                Me.fensavo_version_management_updatesOperationCompleted = AddressOf Me.Onfensavo_version_management_updatesOperationCompleted
            End If
            ' The array must list the same values in the same order as in the blocking form, or
            ' the request elements would not line up with the parameters of the method named by
            ' the string.
            Me.InvokeAsync("fensavo_version_management_updates", New Object() {company_id, company_key, arlUpdates}, Me.fensavo_version_management_updatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async call of this operation, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_version_management_updatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_version_management_updatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed request does not throw here; the exception travels inside the args as
                ' Error, and handlers must look for it themselves.
                RaiseEvent fensavo_version_management_updatesCompleted(Me, New fensavo_version_management_updatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_version_management_updates_16_1_16", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_version_management_updates_16_1_16(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object) As Boolean
            ' This operation has the same parameters as fensavo_version_management_updates and
            ' fensavo_version_management_updates_21_4_0. Only the name string and the SoapAction
            ' in the attribute decide which server operation runs. When copying one of these
            ' methods, change the attribute, the Invoke name, and the Begin, End and Async names
            ' together.
            Dim results() As Object = Me.Invoke("fensavo_version_management_updates_16_1_16", New Object() {company_id, company_key, arlUpdates})
            ' The Boolean is read by position from element 0 exactly as in the sibling update
            ' methods, so the return type here must match what the server operation of this name
            ' returns.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_version_management_updates_16_1_16(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string passed to BeginInvoke must equal the blocking method's name; a mismatch
            ' fails when the base class looks up the method, not at compile time.
            Return Me.BeginInvoke("fensavo_version_management_updates_16_1_16", New Object() {company_id, company_key, arlUpdates}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_version_management_updates_16_1_16(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the request completes and rethrows its failure; calling it twice with
            ' the same IAsyncResult is not something this wrapper guards against.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing in element 0 yields False through CType, just as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updates_16_1_16Async(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object)
            ' No user state is attached, so the Completed handler receives Nothing in UserState.
            Me.fensavo_version_management_updates_16_1_16Async(company_id, company_key, arlUpdates, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updates_16_1_16Async(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal userState As Object)
            ' First async call on this instance creates the delegate; later calls reuse it, so the
            ' handler identity stays the same for all calls of this operation.
            If (Me.fensavo_version_management_updates_16_1_16OperationCompleted Is Nothing) Then
                Me.fensavo_version_management_updates_16_1_16OperationCompleted = AddressOf Me.Onfensavo_version_management_updates_16_1_16OperationCompleted
            End If
            ' Fires the request and returns; the result reaches subscribers only through
            ' fensavo_version_management_updates_16_1_16Completed.
            Me.InvokeAsync("fensavo_version_management_updates_16_1_16", New Object() {company_id, company_key, arlUpdates}, Me.fensavo_version_management_updates_16_1_16OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class when the async request finishes, carrying results, error,
        ''' cancellation flag and user state.
        ''' </summary>
        Private Sub Onfensavo_version_management_updates_16_1_16OperationCompleted(ByVal arg As Object)
            ' Skips building the args object when the Completed event has no subscribers.
            If (Not (Me.fensavo_version_management_updates_16_1_16CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user state passed to the Async overload is handed back unchanged, letting
                ' handlers match a completion to the call that started it.
                RaiseEvent fensavo_version_management_updates_16_1_16Completed(Me, New fensavo_version_management_updates_16_1_16CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_version_management_updates_21_4_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_version_management_updates_21_4_0(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object) As Boolean
            ' Same three values as the other update operations; only the operation name and the
            ' SoapAction in the attribute send this call to a different server operation.
            Dim results() As Object = Me.Invoke("fensavo_version_management_updates_21_4_0", New Object() {company_id, company_key, arlUpdates})
            ' The return value is read by position from element 0 and cast to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_version_management_updates_21_4_0(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking; the IAsyncResult is the only link to the result
            ' and must be passed to Endfensavo_version_management_updates_21_4_0.
            Return Me.BeginInvoke("fensavo_version_management_updates_21_4_0", New Object() {company_id, company_key, arlUpdates}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_version_management_updates_21_4_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' If the request is still running, EndInvoke waits for it; a fault or network error
            ' raised during the request is thrown from this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType maps a Nothing result to False, like the other Boolean readers here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updates_21_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object)
            ' Shorthand for the overload below with a Nothing user state.
            Me.fensavo_version_management_updates_21_4_0Async(company_id, company_key, arlUpdates, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_version_management_updates_21_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal arlUpdates() As Object, ByVal userState As Object)
            ' Lazy creation of the completion delegate keeps one delegate per operation per
            ' instance.
            If (Me.fensavo_version_management_updates_21_4_0OperationCompleted Is Nothing) Then
                Me.fensavo_version_management_updates_21_4_0OperationCompleted = AddressOf Me.Onfensavo_version_management_updates_21_4_0OperationCompleted
            End If
            ' Arguments are boxed into a new array for each call, so the caller's variables may
            ' change after this returns without affecting the request values taken here.
            Me.InvokeAsync("fensavo_version_management_updates_21_4_0", New Object() {company_id, company_key, arlUpdates}, Me.fensavo_version_management_updates_21_4_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion into the operation's own Completed event.
        ''' </summary>
        Private Sub Onfensavo_version_management_updates_21_4_0OperationCompleted(ByVal arg As Object)
            ' No args object is created when there is nobody listening.
            If (Not (Me.fensavo_version_management_updates_21_4_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied as-is, so a handler sees the same failure object
                ' that EndInvoke would have thrown.
                RaiseEvent fensavo_version_management_updates_21_4_0Completed(Me, New fensavo_version_management_updates_21_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_type(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The three values are sent in the order company_id, company_key, machine_id; swapping
            ' machine_id with another string would still compile because all three are String.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_type", New Object() {company_id, company_key, machine_id})
            ' The DataSet is rebuilt by the XML serializer from the schema and data the service
            ' sends; CType leaves a Nothing result as Nothing, so callers check it before reading
            ' its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_internal_activity_type(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request; the DataSet becomes available only through
            ' Endfensavo_get_internal_activity_type.
            Return Me.BeginInvoke("fensavo_get_internal_activity_type", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_internal_activity_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed and rethrows any failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A cast of Nothing to DataSet yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing user state.
            Me.fensavo_get_internal_activity_typeAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Delegate created once per instance on first async use.
            If (Me.fensavo_get_internal_activity_typeOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_typeOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_typeOperationCompleted
            End If
            ' The request is queued and this returns immediately; the DataSet reaches subscribers
            ' in the Completed event args.
            Me.InvokeAsync("fensavo_get_internal_activity_type", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_internal_activity_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the activity-type lookup; it only runs when the base class
        ''' finishes the request.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_typeOperationCompleted(ByVal arg As Object)
            ' Avoids allocating the args when fensavo_get_internal_activity_typeCompleted has no
            ' handlers.
            If (Not (Me.fensavo_get_internal_activity_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed as the raw array; the DataSet sits at index 0 of it.
                RaiseEvent fensavo_get_internal_activity_typeCompleted(Me, New fensavo_get_internal_activity_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_existing_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_existing_order(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As Boolean
            ' work_order_no is sent as text exactly as given; no trimming or validation happens on
            ' this side.
            Dim results() As Object = Me.Invoke("fensavo_check_existing_order", New Object() {company_id, company_key, work_order_no})
            ' The answer is read from element 0; CType turns Nothing into False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_existing_order(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Start of the non-blocking form; collect the answer with
            ' Endfensavo_check_existing_order.
            Return Me.BeginInvoke("fensavo_check_existing_order", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_existing_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Exceptions from the request are rethrown here, not returned as False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Boolean read by position, same as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            ' No user state is attached to this call.
            Me.fensavo_check_existing_orderAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Delegate built on first async call and reused afterwards.
            If (Me.fensavo_check_existing_orderOperationCompleted Is Nothing) Then
                Me.fensavo_check_existing_orderOperationCompleted = AddressOf Me.Onfensavo_check_existing_orderOperationCompleted
            End If
            ' Returns at once; the Boolean arrives via fensavo_check_existing_orderCompleted.
            Me.InvokeAsync("fensavo_check_existing_order", New Object() {company_id, company_key, work_order_no}, Me.fensavo_check_existing_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async check finishes, successfully or not.
        ''' </summary>
        Private Sub Onfensavo_check_existing_orderOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is subscribed.
            If (Not (Me.fensavo_check_existing_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancellation and error are reported through the args, never thrown from here.
                RaiseEvent fensavo_check_existing_orderCompleted(Me, New fensavo_check_existing_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_existing_order_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_existing_order_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal machine_id As String) As Boolean
            ' Four values instead of three: machine_id is added after work_order_no, and this
            ' order must match the parameter order of the method named by the string.
            Dim results() As Object = Me.Invoke("fensavo_check_existing_order_3_0_R", New Object() {company_id, company_key, work_order_no, machine_id})
            ' Boolean taken from element 0 of the response.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_existing_order_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the four-value request without blocking; finish it with
            ' Endfensavo_check_existing_order_3_0_R.
            Return Me.BeginInvoke("fensavo_check_existing_order_3_0_R", New Object() {company_id, company_key, work_order_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_existing_order_3_0_R(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until done and rethrows any failure recorded during the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_order_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal machine_id As String)
            ' Forwards to the five-argument overload with no user state.
            Me.fensavo_check_existing_order_3_0_RAsync(company_id, company_key, work_order_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_existing_order_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' One delegate per instance for this operation, created lazily.
            If (Me.fensavo_check_existing_order_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_check_existing_order_3_0_ROperationCompleted = AddressOf Me.Onfensavo_check_existing_order_3_0_ROperationCompleted
            End If
            ' The same four values in the same order as the blocking form, followed by the shared
            ' delegate and the caller's state.
            Me.InvokeAsync("fensavo_check_existing_order_3_0_R", New Object() {company_id, company_key, work_order_no, machine_id}, Me.fensavo_check_existing_order_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised path for the four-value check once the base class reports completion.
        ''' </summary>
        Private Sub Onfensavo_check_existing_order_3_0_ROperationCompleted(ByVal arg As Object)
            ' Args are built only when there are subscribers.
            If (Not (Me.fensavo_check_existing_order_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user state returned here is the object passed to the Async overload,
                ' unchanged.
                RaiseEvent fensavo_check_existing_order_3_0_RCompleted(Me, New fensavo_check_existing_order_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_coil_wo_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_coil_wo_qty(ByVal company_id As String, ByVal company_key As String, ByVal coil_no As Short, ByVal coil_wo_qty As Long) As String
            ' coil_no is a Short, so only values from -32768 to 32767 fit; with Option Strict Off
            ' an Integer argument such as 40000 compiles but throws OverflowException at the call,
            ' before any request is built. coil_wo_qty is a 64-bit Long, and both are boxed into
            ' the array and written as XML numbers.
            Dim results() As Object = Me.Invoke("fensavo_save_coil_wo_qty", New Object() {company_id, company_key, coil_no, coil_wo_qty})
            ' The reply is a String; CType keeps a Nothing result as Nothing, so callers cannot
            ' assume an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_coil_wo_qty(ByVal company_id As String, ByVal company_key As String, ByVal coil_no As Short, ByVal coil_wo_qty As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same boxed Short and Long values as the blocking form; the reply String comes back
            ' through Endfensavo_save_coil_wo_qty.
            Return Me.BeginInvoke("fensavo_save_coil_wo_qty", New Object() {company_id, company_key, coil_no, coil_wo_qty}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_coil_wo_qty(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any fault before the string is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' String taken from element 0 without conversion beyond the cast.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_coil_wo_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal coil_no As Short, ByVal coil_wo_qty As Long)
            ' Forwards with a Nothing user state.
            Me.fensavo_save_coil_wo_qtyAsync(company_id, company_key, coil_no, coil_wo_qty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_coil_wo_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal coil_no As Short, ByVal coil_wo_qty As Long, ByVal userState As Object)
            ' Lazy delegate setup, shared by all async calls of this operation on the instance.
            If (Me.fensavo_save_coil_wo_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_save_coil_wo_qtyOperationCompleted = AddressOf Me.Onfensavo_save_coil_wo_qtyOperationCompleted
            End If
            ' The Short and Long are boxed at this point, so their values are fixed when this line
            ' runs.
            Me.InvokeAsync("fensavo_save_coil_wo_qty", New Object() {company_id, company_key, coil_no, coil_wo_qty}, Me.fensavo_save_coil_wo_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the save call.
        ''' </summary>
        Private Sub Onfensavo_save_coil_wo_qtyOperationCompleted(ByVal arg As Object)
            ' Skips building args with no subscribers.
            If (Not (Me.fensavo_save_coil_wo_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned String sits at index 0 of the Results array handed to the args.
                RaiseEvent fensavo_save_coil_wo_qtyCompleted(Me, New fensavo_save_coil_wo_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_coil_wo_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_coil_wo_qty(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent; the reply DataSet is not narrowed by any
            ' further argument.
            Dim results() As Object = Me.Invoke("fensavo_get_coil_wo_qty", New Object() {company_id, company_key})
            ' A Nothing reply stays Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_coil_wo_qty(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-value request started without blocking; read the DataSet with
            ' Endfensavo_get_coil_wo_qty.
            Return Me.BeginInvoke("fensavo_get_coil_wo_qty", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_coil_wo_qty(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure before the DataSet is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast from element 0; Nothing is preserved.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_coil_wo_qtyAsync(ByVal company_id As String, ByVal company_key As String)
            ' No user state is attached.
            Me.fensavo_get_coil_wo_qtyAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_coil_wo_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Delegate created on first async use of this operation.
            If (Me.fensavo_get_coil_wo_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_coil_wo_qtyOperationCompleted = AddressOf Me.Onfensavo_get_coil_wo_qtyOperationCompleted
            End If
            ' Only the two company values are queued; the DataSet arrives through the Completed
            ' event.
            Me.InvokeAsync("fensavo_get_coil_wo_qty", New Object() {company_id, company_key}, Me.fensavo_get_coil_wo_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the coil quantity request completes.
        ''' </summary>
        Private Sub Onfensavo_get_coil_wo_qtyOperationCompleted(ByVal arg As Object)
            ' No args are built without subscribers.
            If (Not (Me.fensavo_get_coil_wo_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded alongside the raw results.
                RaiseEvent fensavo_get_coil_wo_qtyCompleted(Me, New fensavo_get_coil_wo_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_process_master_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_process_master_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The same three values go to fensavo_get_internal_activity_type, but that is a
            ' separate operation that returns its own DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_process_master_data", New Object() {company_id, company_key, machine_id})
            ' The DataSet is taken by position from element 0; Nothing stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_process_master_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the machine process request; pair it with
            ' Endfensavo_get_machine_process_master_data.
            Return Me.BeginInvoke("fensavo_get_machine_process_master_data", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_process_master_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks if needed and rethrows failures from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positional cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_process_master_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with no user state.
            Me.fensavo_get_machine_process_master_dataAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_process_master_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Per-instance delegate, created lazily and then reused.
            If (Me.fensavo_get_machine_process_master_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_process_master_dataOperationCompleted = AddressOf Me.Onfensavo_get_machine_process_master_dataOperationCompleted
            End If
            ' Three values in the same order as the blocking form, then the completion delegate
            ' and the caller's state.
            Me.InvokeAsync("fensavo_get_machine_process_master_data", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_process_master_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge from the base class completion to the machine process Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_process_master_dataOperationCompleted(ByVal arg As Object)
            ' Avoids the args allocation when nobody listens.
            If (Not (Me.fensavo_get_machine_process_master_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet sits at index 0 of the forwarded Results array.
                RaiseEvent fensavo_get_machine_process_master_dataCompleted(Me, New fensavo_get_machine_process_master_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf71_text", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf71_text(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As String
            ' card_no follows machine_id; both are String, so swapping them would compile and
            ' silently send a different request.
            Dim results() As Object = Me.Invoke("fensavo_get_sf71_text", New Object() {company_id, company_key, machine_id, card_no})
            ' String reply read from element 0; Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sf71_text(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four-value request started without blocking; collect the text with
            ' Endfensavo_get_sf71_text.
            Return Me.BeginInvoke("fensavo_get_sf71_text", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sf71_text(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits and rethrows any failure before the reply is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to String without further conversion.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf71_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Forwards to the five-argument overload with no user state.
            Me.fensavo_get_sf71_textAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf71_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Delegate created once per instance for this operation.
            If (Me.fensavo_get_sf71_textOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf71_textOperationCompleted = AddressOf Me.Onfensavo_get_sf71_textOperationCompleted
            End If
            ' Returns at once; the text arrives in fensavo_get_sf71_textCompleted.
            Me.InvokeAsync("fensavo_get_sf71_text", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_sf71_textOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the text request finishes, successfully or not.
        ''' </summary>
        Private Sub Onfensavo_get_sf71_textOperationCompleted(ByVal arg As Object)
            ' No args object without subscribers.
            If (Not (Me.fensavo_get_sf71_textCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply string is at index 0 of the forwarded Results array.
                RaiseEvent fensavo_get_sf71_textCompleted(Me, New fensavo_get_sf71_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_admin_get_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_admin_get_process_values(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent; the reply is a DataSet rebuilt from the XML
            ' the service returns.
            Dim results() As Object = Me.Invoke("fensavo_admin_get_process_values", New Object() {company_id, company_key})
            ' CType leaves a Nothing reply as Nothing, so callers check it before reading its
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
