' Client-side SOAP proxy members that send named remote operations and return their replies as
' DataSets or Booleans. Each operation can come in up to three styles: a blocking method that
' calls Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and Async overloads built on
' InvokeAsync that later raise a typed Completed event. Every style packs its arguments into an
' Object array in parameter order, names the operation by string, and reads the return value from
' index 0 of the result array. The event style keeps one lazily created completion delegate per
' operation. The Async method must set that delegate before it calls InvokeAsync, and the private
' handler turns the base class's generic completion into the typed event.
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
        Public Function Beginfensavo_get_process_values_for_display_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking. The name string must match a method of this class
            ' that carries the SOAP attribute, because the base class looks up the message layout
            ' by that name, and the array must follow that method's parameter order.
            Return Me.BeginInvoke("fensavo_get_process_values_for_display_3_0", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_process_values_for_display_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call started by the matching Begin method finishes, and rethrows
            ' any transport or SOAP fault here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only index 0, the return value, is read. If that slot is Nothing, the cast to
            ' DataSet yields Nothing instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_values_for_display_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Passing Nothing as userState means every Completed event from this overload carries
            ' the same Nothing state, so overlapping calls cannot be told apart in the handler.
            Me.fensavo_get_process_values_for_display_3_0Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_values_for_display_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' calls reuse the same callback instance.
            If (Me.fensavo_get_process_values_for_display_3_0OperationCompleted Is Nothing) Then
                ' Points at the private handler below, which turns the generic completion into the
                ' typed event.
                Me.fensavo_get_process_values_for_display_3_0OperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_display_3_0OperationCompleted
            End If
            ' Returns at once. The base class runs the request, then hands the result to the
            ' stored delegate, passing userState through unchanged.
            Me.InvokeAsync("fensavo_get_process_values_for_display_3_0", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_process_values_for_display_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion object through the delegate that the Async method
        ''' stored.
        ''' </summary>
        Private Sub Onfensavo_get_process_values_for_display_3_0OperationCompleted(ByVal arg As Object)
            ' The field with the Event suffix is the delegate behind the Completed event. It is
            ' Nothing while no handler is attached, and in that case no args object is built.
            If (Not (Me.fensavo_get_process_values_for_display_3_0CompletedEvent) Is Nothing) Then
                ' The delegate receives an InvokeCompletedEventArgs typed as Object, so this cast
                ' matches what the base class passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. A failed
                ' call still raises the event, with Error set, instead of throwing here.
                RaiseEvent fensavo_get_process_values_for_display_3_0Completed(Me, New fensavo_get_process_values_for_display_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_display_3_0_T", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_values_for_display_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal username As String) As System.Data.DataSet
            ' Blocking call for the _T operation, which adds username as a fifth argument after
            ' card_no. The array order must mirror the parameter list, because the wrapped message
            ' is built from it.
            Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_display_3_0_T", New Object() {company_id, company_key, machine_id, card_no, username})
            ' Returns the DataSet from the response; Nothing in slot 0 becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_process_values_for_display_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same five-element array as the blocking _T call. The callback fires when
            ' the response arrives, and asyncState is exposed on the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_process_values_for_display_3_0_T", New Object() {company_id, company_key, machine_id, card_no, username}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_process_values_for_display_3_0_T(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be given the IAsyncResult from the _T Begin call. Any failure of the request
            ' surfaces here as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_values_for_display_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal username As String)
            ' Forwards to the full overload with Nothing as the user state.
            Me.fensavo_get_process_values_for_display_3_0_TAsync(company_id, company_key, machine_id, card_no, username, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_values_for_display_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal username As String, ByVal userState As Object)
            ' Each operation keeps its own completion field, so _T completions are routed to the
            ' _T handler and never to the plain 3_0 one.
            If (Me.fensavo_get_process_values_for_display_3_0_TOperationCompleted Is Nothing) Then
                Me.fensavo_get_process_values_for_display_3_0_TOperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_display_3_0_TOperationCompleted
            End If
            ' Queues the _T request, with username as the last element, matching the blocking
            ' method's signature.
            Me.InvokeAsync("fensavo_get_process_values_for_display_3_0_T", New Object() {company_id, company_key, machine_id, card_no, username}, Me.fensavo_get_process_values_for_display_3_0_TOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the _T completion into its own typed event.
        ''' </summary>
        Private Sub Onfensavo_get_process_values_for_display_3_0_TOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached to the _T Completed event.
            If (Not (Me.fensavo_get_process_values_for_display_3_0_TCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync posts completion to the synchronization context captured when the
                ' call started, so for a call begun on a UI thread the handlers run on that
                ' thread.
                RaiseEvent fensavo_get_process_values_for_display_3_0_TCompleted(Me, New fensavo_get_process_values_for_display_3_0_TCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_multitable_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_multitable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three-argument call with no card_no. The reply comes back as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_multitable_process_values", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_multitable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin side of the multitable read. The three values go into the array in the same
            ' order as in the blocking call.
            Return Me.BeginInvoke("fensavo_get_multitable_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_multitable_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks if the call is still running. The caller can check IAsyncResult.IsCompleted
            ' first to avoid waiting here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_multitable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_multitable_process_valuesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_multitable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Created once and reused by every later multitable Async call.
            If (Me.fensavo_get_multitable_process_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_multitable_process_valuesOperationCompleted = AddressOf Me.Onfensavo_get_multitable_process_valuesOperationCompleted
            End If
            ' The same three-element array as the blocking form; userState is handed back
            ' unchanged in the Completed event.
            Me.InvokeAsync("fensavo_get_multitable_process_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_multitable_process_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the multitable read, reached through the stored delegate.
        ''' </summary>
        Private Sub Onfensavo_get_multitable_process_valuesOperationCompleted(ByVal arg As Object)
            ' No work is done when nothing subscribes to the multitable Completed event.
            If (Not (Me.fensavo_get_multitable_process_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call still raises the event. Handlers should inspect Error
                ' and Cancelled before using the result.
                RaiseEvent fensavo_get_multitable_process_valuesCompleted(Me, New fensavo_get_multitable_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_multitable_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_multitable_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name() As String, ByVal strField_names() As String, ByVal strValues_to_save() As String) As Boolean
            ' Sends three string arrays alongside the identifiers. The arrays go into the message
            ' as given, with no length or null checks in this method, so the caller must keep
            ' entries at the same index aligned.
            Dim results() As Object = Me.Invoke("fensavo_save_multitable_value", New Object() {company_id, company_key, machine_id, strTable_name, strField_names, strValues_to_save})
            ' Unboxes the reply. With Option Strict Off, Nothing in slot 0 also converts to False,
            ' so False alone does not show which case occurred.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_multitable_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name() As String, ByVal strField_names() As String, ByVal strValues_to_save() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the multitable save. It carries the same six elements in the same
            ' order as the blocking call.
            Return Me.BeginInvoke("fensavo_save_multitable_value", New Object() {company_id, company_key, machine_id, strTable_name, strField_names, strValues_to_save}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_multitable_value(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any failure of the save started by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts slot 0 to Boolean the same way the blocking save does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_multitable_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name() As String, ByVal strField_names() As String, ByVal strValues_to_save() As String)
            ' Forwards the three arrays unchanged, with Nothing as userState.
            Me.fensavo_save_multitable_valueAsync(company_id, company_key, machine_id, strTable_name, strField_names, strValues_to_save, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_multitable_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name() As String, ByVal strField_names() As String, ByVal strValues_to_save() As String, ByVal userState As Object)
            ' The save keeps its own completion delegate, separate from the multitable read.
            If (Me.fensavo_save_multitable_valueOperationCompleted Is Nothing) Then
                Me.fensavo_save_multitable_valueOperationCompleted = AddressOf Me.Onfensavo_save_multitable_valueOperationCompleted
            End If
            ' The arrays are placed in the request as references, so changing their contents
            ' before the request is serialized can change what is sent.
            Me.InvokeAsync("fensavo_save_multitable_value", New Object() {company_id, company_key, machine_id, strTable_name, strField_names, strValues_to_save}, Me.fensavo_save_multitable_valueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the save completion into the typed save event.
        ''' </summary>
        Private Sub Onfensavo_save_multitable_valueOperationCompleted(ByVal arg As Object)
            ' Skips creating args when no handler is attached.
            If (Not (Me.fensavo_save_multitable_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result travels inside Results, and the typed args built from that
                ' array expose it to handlers.
                RaiseEvent fensavo_save_multitable_valueCompleted(Me, New fensavo_save_multitable_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_process_info_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_process_info_values(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' The parameter is named strMachine_id, not machine_id. In the wrapped literal style,
            ' parameter names become element names in the request, so renaming it would change the
            ' message sent.
            Dim results() As Object = Me.Invoke("fensavo_get_current_process_info_values", New Object() {company_id, company_key, strMachine_id})
            ' Slot 0 holds the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_current_process_info_values(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the current-process-info call, using the same three-element array.
            Return Me.BeginInvoke("fensavo_get_current_process_info_values", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_current_process_info_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and finalizes the call begun above. Each IAsyncResult should be ended
            ' once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_process_info_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Delegates to the overload that takes a user state, passing Nothing.
            Me.fensavo_get_current_process_info_valuesAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_process_info_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Lazily creates the completion delegate the first time this operation runs
            ' asynchronously.
            If (Me.fensavo_get_current_process_info_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_process_info_valuesOperationCompleted = AddressOf Me.Onfensavo_get_current_process_info_valuesOperationCompleted
            End If
            ' Sends the request in the background. Completion is routed through the delegate set
            ' just above.
            Me.InvokeAsync("fensavo_get_current_process_info_values", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_current_process_info_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed-event bridge for the current-process-info call.
        ''' </summary>
        Private Sub Onfensavo_get_current_process_info_valuesOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is attached.
            If (Not (Me.fensavo_get_current_process_info_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back exactly as passed to the Async overload, so callers can
                ' match replies to requests.
                RaiseEvent fensavo_get_current_process_info_valuesCompleted(Me, New fensavo_get_current_process_info_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_process_info_values_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_process_info_values_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' The 3_0_R operation takes the same three values as
            ' fensavo_get_current_process_info_values but is a separate operation. Switching
            ' between them changes the action sent, not the arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_current_process_info_values_3_0_R", New Object() {company_id, company_key, strMachine_id})
            ' Reads the DataSet reply from slot 0, just as the older operation does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_current_process_info_values_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the 3_0_R call. Only the operation name differs from the older Begin
            ' method.
            Return Me.BeginInvoke("fensavo_get_current_process_info_values_3_0_R", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_current_process_info_values_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the 3_0_R call and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_process_info_values_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_current_process_info_values_3_0_RAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_current_process_info_values_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The 3_0_R operation has its own delegate field, so its completions do not mix with
            ' the older call's.
            If (Me.fensavo_get_current_process_info_values_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_current_process_info_values_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_current_process_info_values_3_0_ROperationCompleted
            End If
            ' Queues the 3_0_R request with the three inputs in declared order.
            Me.InvokeAsync("fensavo_get_current_process_info_values_3_0_R", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_current_process_info_values_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the 3_0_R completion to its typed event.
        ''' </summary>
        Private Sub Onfensavo_get_current_process_info_values_3_0_ROperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.fensavo_get_current_process_info_values_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through untouched from the base class.
                RaiseEvent fensavo_get_current_process_info_values_3_0_RCompleted(Me, New fensavo_get_current_process_info_values_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_scrap_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_scrap_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String) As Boolean
            ' p_order and scrap_qty are Integers boxed into the Object array and sent as xs:int
            ' values. Zero or negative quantities are passed through without checks here.
            Dim results() As Object = Me.Invoke("fensavo_scrap_by_p_order", New Object() {company_id, company_key, p_order, scrap_qty, strscrapcode})
            ' Nothing in slot 0 converts to False under Option Strict Off.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_scrap_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the scrap call. Its five elements must stay in the blocking method's
            ' order.
            Return Me.BeginInvoke("fensavo_scrap_by_p_order", New Object() {company_id, company_key, p_order, scrap_qty, strscrapcode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_scrap_by_p_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the scrap call. Faults raised by the remote side are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String)
            ' Forwards to the overload with a user state, passing Nothing.
            Me.fensavo_scrap_by_p_orderAsync(company_id, company_key, p_order, scrap_qty, strscrapcode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal userState As Object)
            ' The first Async scrap call creates the delegate, and later calls reuse it.
            If (Me.fensavo_scrap_by_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_scrap_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_scrap_by_p_orderOperationCompleted
            End If
            ' Integers are boxed here the same way as in the blocking call.
            Me.InvokeAsync("fensavo_scrap_by_p_order", New Object() {company_id, company_key, p_order, scrap_qty, strscrapcode}, Me.fensavo_scrap_by_p_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed scrap event from the generic completion.
        ''' </summary>
        Private Sub Onfensavo_scrap_by_p_orderOperationCompleted(ByVal arg As Object)
            ' Checks the backing delegate so args are built only when someone listens.
            If (Not (Me.fensavo_scrap_by_p_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome sits in Results, and the typed args built from that array
                ' expose it to handlers.
                RaiseEvent fensavo_scrap_by_p_orderCompleted(Me, New fensavo_scrap_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_scrap_by_p_order_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_scrap_by_p_order_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal strEmployee As String) As Boolean
            ' The 3_0 scrap call adds machine_id in third place and strEmployee at the end, which
            ' moves p_order to index 3. Reusing the older five-element layout would misalign every
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_scrap_by_p_order_3_0", New Object() {company_id, company_key, machine_id, p_order, scrap_qty, strscrapcode, strEmployee})
            ' Returns the server's Boolean, with Nothing becoming False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_scrap_by_p_order_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal strEmployee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the same seven elements as the blocking 3_0 scrap call, followed by callback
            ' and asyncState.
            Return Me.BeginInvoke("fensavo_scrap_by_p_order_3_0", New Object() {company_id, company_key, machine_id, p_order, scrap_qty, strscrapcode, strEmployee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_scrap_by_p_order_3_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Ends the 3_0 scrap call. Pass the IAsyncResult from its own Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts slot 0 to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_by_p_order_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal strEmployee As String)
            ' Passes all seven values on, plus Nothing as userState.
            Me.fensavo_scrap_by_p_order_3_0Async(company_id, company_key, machine_id, p_order, scrap_qty, strscrapcode, strEmployee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_by_p_order_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal scrap_qty As Integer, ByVal strscrapcode As String, ByVal strEmployee As String, ByVal userState As Object)
            ' The 3_0 scrap delegate is separate from the older scrap delegate.
            If (Me.fensavo_scrap_by_p_order_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_scrap_by_p_order_3_0OperationCompleted = AddressOf Me.Onfensavo_scrap_by_p_order_3_0OperationCompleted
            End If
            ' The seven-element array matches the blocking 3_0 signature order.
            Me.InvokeAsync("fensavo_scrap_by_p_order_3_0", New Object() {company_id, company_key, machine_id, p_order, scrap_qty, strscrapcode, strEmployee}, Me.fensavo_scrap_by_p_order_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge from the base-class completion to the 3_0 scrap event.
        ''' </summary>
        Private Sub Onfensavo_scrap_by_p_order_3_0OperationCompleted(ByVal arg As Object)
            ' Stops here when nothing subscribes.
            If (Not (Me.fensavo_scrap_by_p_order_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get Error set instead of an exception when the call failed.
                RaiseEvent fensavo_scrap_by_p_order_3_0Completed(Me, New fensavo_scrap_by_p_order_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_operation_texts_by_machine_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_operation_texts_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Four-argument read that includes card_no. The result is a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_operation_texts_by_machine_id", New Object() {company_id, company_key, machine_id, card_no})
            ' Returns slot 0, which is Nothing if the reply held no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_operation_texts_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the operation-text read, with the array in the blocking order.
            Return Me.BeginInvoke("fensavo_get_operation_texts_by_machine_id", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_operation_texts_by_machine_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and ends the operation-text call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_texts_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_operation_texts_by_machine_idAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_texts_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once.
            If (Me.fensavo_get_operation_texts_by_machine_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_operation_texts_by_machine_idOperationCompleted = AddressOf Me.Onfensavo_get_operation_texts_by_machine_idOperationCompleted
            End If
            ' Sends the four values in the background.
            Me.InvokeAsync("fensavo_get_operation_texts_by_machine_id", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_operation_texts_by_machine_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the operation-text completion into its typed event.
        ''' </summary>
        Private Sub Onfensavo_get_operation_texts_by_machine_idOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.fensavo_get_operation_texts_by_machine_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState from the Async call is returned for matching.
                RaiseEvent fensavo_get_operation_texts_by_machine_idCompleted(Me, New fensavo_get_operation_texts_by_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_stop_reason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Reads the stop-reason list for one machine and returns the DataSet reply.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_stop_reason_list", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the stop-reason list call.
            Return Me.BeginInvoke("fensavo_get_machine_stop_reason_list", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the stop-reason list call, rethrowing any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_machine_stop_reason_listAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The stop-reason list keeps its own delegate, created on first Async use.
            If (Me.fensavo_get_machine_stop_reason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_stop_reason_listOperationCompleted
            End If
            ' Queues the request and returns without waiting.
            Me.InvokeAsync("fensavo_get_machine_stop_reason_list", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_stop_reason_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge to the stop-reason list Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_stop_reason_listOperationCompleted(ByVal arg As Object)
            ' No args are built if nobody listens.
            If (Not (Me.fensavo_get_machine_stop_reason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four completion values into the typed args.
                RaiseEvent fensavo_get_machine_stop_reason_listCompleted(Me, New fensavo_get_machine_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_stop_reason_list_selected_items", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_stop_reason_list_selected_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three inputs as fensavo_get_machine_stop_reason_list, but a separate operation
            ' with its own action. The two results need not hold the same rows.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_stop_reason_list_selected_items", New Object() {company_id, company_key, machine_id})
            ' Returns slot 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_stop_reason_list_selected_items(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the selected-items call, with the same three-element array.
            Return Me.BeginInvoke("fensavo_get_machine_stop_reason_list_selected_items", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_stop_reason_list_selected_items(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the selected-items call begun above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_stop_reason_list_selected_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the four-argument overload, passing Nothing as userState.
            Me.fensavo_get_machine_stop_reason_list_selected_itemsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
    End Class
    
End Namespace
