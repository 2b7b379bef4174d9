' Client proxy methods that send SOAP requests to a remote web service for machine stop reasons,
' stop-reason reports, message types, certificates and a TAK report. Each operation is offered in
' up to three styles, and all of them go through the inherited SoapHttpClientProtocol: a blocking
' call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based pair
' through InvokeAsync whose completion passes through a private handler that raises the matching
' Completed event. Each event-based operation keeps one piece of state, a callback delegate field
' that is created lazily and reused. Arguments travel as a positional object array whose order
' must match the attributed method's parameter list. The operation name string must equal that
' method's name, because the base class finds the SOAP metadata by that name. With Option Strict
' Off, each result is read from index 0 of the returned array and converted with CType.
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
        Public Overloads Sub fensavo_save_machine_stop_reason_16_1_28Async(ByVal company_id As String, ByVal company_key As String, ByVal arlMachine_id() As Object, ByVal intStop_reasons As Integer, ByVal userState As Object)
            ' The delegate field is Nothing only before the first event-based call on this proxy
            ' instance. After that, every call reuses the same delegate instead of allocating a
            ' new one.
            If (Me.fensavo_save_machine_stop_reason_16_1_28OperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance's private handler. InvokeAsync
                ' calls that handler with an InvokeCompletedEventArgs once the request succeeds,
                ' fails or is cancelled.
                Me.fensavo_save_machine_stop_reason_16_1_28OperationCompleted = AddressOf Me.Onfensavo_save_machine_stop_reason_16_1_28OperationCompleted
            End If
            ' Four values are sent by position: company_id, company_key, the machine id array and
            ' intStop_reasons. InvokeAsync returns at once, and userState comes back unchanged in
            ' the completion args so the caller can tell overlapping calls apart.
            Me.InvokeAsync("fensavo_save_machine_stop_reason_16_1_28", New Object() {company_id, company_key, arlMachine_id, intStop_reasons}, Me.fensavo_save_machine_stop_reason_16_1_28OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync tracks each call through an AsyncOperation, so this handler runs on the
        ''' synchronization context that was current when the call started. In a UI application that
        ''' is the starting thread, and Completed handlers can touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_save_machine_stop_reason_16_1_28OperationCompleted(ByVal arg As Object)
            ' The hidden backing field VB creates for the Completed event stays Nothing while no
            ' handler is attached. In that case no event args are built, and the outcome,
            ' including any error, is dropped without notice.
            If (Not (Me.fensavo_save_machine_stop_reason_16_1_28CompletedEvent) Is Nothing) Then
                ' The base class delivers InvokeCompletedEventArgs to this callback, which makes
                ' the cast valid. Its Results array holds the response values with the return
                ' value first, and it is not usable when Error is set.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied along with Results. This lets a
                ' handler tell success from failure or cancellation, and match the event to the
                ' call that supplied that userState.
                RaiseEvent fensavo_save_machine_stop_reason_16_1_28Completed(Me, New fensavo_save_machine_stop_reason_16_1_28CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_stopreason_analys_16_1_29", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys_16_1_29(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
            ' This call blocks the calling thread until the response arrives or fails. Twenty
            ' values go out in a fixed order: indices 0 to 16 are strings (credentials, username,
            ' both languages, the dates and the six from/to range pairs), and 17 to 19 are
            ' type_of_date and the two availability levels. Dates are plain strings, so their
            ' format is whatever the server accepts. A SOAP fault surfaces here as a SoapException
            ' thrown by Invoke.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_16_1_29", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level})
            ' The service's return value is always element 0 of the results array; any out values
            ' would follow it. If the response carries no dataset, CType to DataSet yields
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_stopreason_analys_16_1_29(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are not SOAP arguments. The base class passes callback the
            ' IAsyncResult when the request finishes, and asyncState is exposed through that
            ' result's AsyncState property.
            Return Me.BeginInvoke("fensavo_report_stopreason_analys_16_1_29", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_stopreason_analys_16_1_29(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running. It also rethrows any fault or
            ' transport error from the background request, so exceptions from the Begin/End style
            ' appear here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This uses the same index-0 cast as the blocking form. Both must change together if
            ' the service's return type changes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_16_1_29Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
            ' Passing Nothing as userState means the Completed handler sees Nothing in UserState.
            ' Overlapping calls started through this overload therefore cannot be told apart by
            ' state.
            Me.fensavo_report_stopreason_analys_16_1_29Async(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_16_1_29Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
            ' The same delegate field serves every event-based call to this operation. Because of
            ' that, the handler identifies which call finished only from UserState, never from the
            ' delegate itself.
            If (Me.fensavo_report_stopreason_analys_16_1_29OperationCompleted Is Nothing) Then
                Me.fensavo_report_stopreason_analys_16_1_29OperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_16_1_29OperationCompleted
            End If
            ' This array must match the blocking and Begin forms in both content and order. All
            ' three forms resolve to the same attributed method through the name string, so a
            ' reordered entry here would send values under the wrong parameter names.
            Me.InvokeAsync("fensavo_report_stopreason_analys_16_1_29", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, Me.fensavo_report_stopreason_analys_16_1_29OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this private method only through the stored delegate, so renaming it
        ''' also requires changing the AddressOf in the Async overload above.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analys_16_1_29OperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed to the report's Completed event, the DataSet returned by
            ' the server is discarded.
            If (Not (Me.fensavo_report_stopreason_analys_16_1_29CompletedEvent) Is Nothing) Then
                ' UserState here is the object given to the five-argument-plus-state overload, or
                ' Nothing when the shorter overload was used.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed to the operation-specific args type together
                ' with the error, the cancel flag and the user state. Handlers reach the report
                ' through that object rather than through invokeArgs.
                RaiseEvent fensavo_report_stopreason_analys_16_1_29Completed(Me, New fensavo_report_stopreason_analys_16_1_29CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_message_type", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_message_type(ByVal company_id As String, ByVal company_key As String, ByVal name As String) As Boolean
            ' Three values are sent: company_id, company_key and name. The Boolean that comes back
            ' is whatever the server places first in its response.
            Dim results() As Object = Me.Invoke("fensavo_create_message_type", New Object() {company_id, company_key, name})
            ' Under VB conversion rules, CType of Nothing to Boolean gives False. A False result
            ' can therefore come either from the server or from an empty value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_message_type(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the three SOAP arguments are placed in the array; callback and asyncState go to
            ' BeginInvoke separately, which keeps the SOAP message the same as in the blocking
            ' form.
            Return Me.BeginInvoke("fensavo_create_message_type", New Object() {company_id, company_key, name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_message_type(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The asyncResult passed in must come from Beginfensavo_create_message_type on this
            ' proxy, because EndInvoke reads the pending response tied to that result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A failed request does not reach this cast, because EndInvoke throws first.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String)
            ' This short overload exists so callers that need no state can start the call. It
            ' forwards Nothing as userState to the full overload.
            Me.fensavo_create_message_typeAsync(company_id, company_key, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal userState As Object)
            ' The delegate is created lazily, exactly as for the other event-based operations, and
            ' kept for the lifetime of the proxy instance.
            If (Me.fensavo_create_message_typeOperationCompleted Is Nothing) Then
                Me.fensavo_create_message_typeOperationCompleted = AddressOf Me.Onfensavo_create_message_typeOperationCompleted
            End If
            ' The completion delegate stored in the field is handed to InvokeAsync, so the
            ' Completed event fires through Onfensavo_create_message_typeOperationCompleted below.
            Me.InvokeAsync("fensavo_create_message_type", New Object() {company_id, company_key, name}, Me.fensavo_create_message_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler receives a plain Object because InvokeAsync's callback delegate takes one;
        ''' the concrete type is recovered by the cast below.
        ''' </summary>
        Private Sub Onfensavo_create_message_typeOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Boolean reply and any error are silently ignored.
            If (Not (Me.fensavo_create_message_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Completed args carry the Boolean reply inside Results, along with the error
                ' and cancel state, for the subscribed handler to read.
                RaiseEvent fensavo_create_message_typeCompleted(Me, New fensavo_create_message_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_message_types", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_message_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the credential pair is sent. The whole list returns as one DataSet whose tables
            ' and columns are defined by the server, not by this proxy.
            Dim results() As Object = Me.Invoke("fensavo_get_message_types", New Object() {company_id, company_key})
            ' A DataSet arrives as XML with its schema and is rebuilt by the base class before
            ' this cast. The cast gives Nothing if no dataset was returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_message_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin returns straight away. The result is only read by passing the returned
            ' IAsyncResult to Endfensavo_get_message_types.
            Return Me.BeginInvoke("fensavo_get_message_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_message_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the request failed, EndInvoke rethrows the stored exception before any cast is
            ' attempted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The value comes from the same index-0 position the blocking form reads, so both
            ' forms return the same DataSet shape.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_message_typesAsync(ByVal company_id As String, ByVal company_key As String)
            ' This overload delegates to the three-argument form with Nothing, so all the lazy
            ' delegate setup happens in one place.
            Me.fensavo_get_message_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_message_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The check and the assignment below are not guarded by a lock. Each proxy instance
            ' ends up with one delegate either way.
            If (Me.fensavo_get_message_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_message_typesOperationCompleted = AddressOf Me.Onfensavo_get_message_typesOperationCompleted
            End If
            ' Only two SOAP values are sent, with the stored delegate used as the completion
            ' callback and userState passed through untouched.
            Me.InvokeAsync("fensavo_get_message_types", New Object() {company_id, company_key}, Me.fensavo_get_message_typesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the context captured by InvokeAsync, so its work should stay short to avoid
        ''' holding up a UI thread.
        ''' </summary>
        Private Sub Onfensavo_get_message_typesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_message_typesCompletedEvent) Is Nothing) Then
                ' UserState is the caller's object from the Async overload, or Nothing from the
                ' two-argument overload.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The message-type DataSet reaches subscribers only through this event's args.
                RaiseEvent fensavo_get_message_typesCompleted(Me, New fensavo_get_message_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_remove_message_type", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_message_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' record_no is an Integer and identifies the row to remove. Unlike create and update,
            ' which return Boolean, this operation returns a String.
            Dim results() As Object = Me.Invoke("fensavo_remove_message_type", New Object() {company_id, company_key, record_no})
            ' CType to String keeps Nothing as Nothing. Callers comparing or printing the result
            ' should expect a null reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_remove_message_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three-entry array follows the same order as the blocking form: company_id,
            ' company_key, record_no.
            Return Me.BeginInvoke("fensavo_remove_message_type", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_remove_message_type(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks if the removal has not finished yet, so calling it straight after
            ' Begin gives the same behaviour as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This uses the same String cast as the blocking form, and Nothing passes through
            ' unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' This overload forwards Nothing as userState, so overlapping removals started through
            ' it report identical UserState values.
            Me.fensavo_remove_message_typeAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate is shared by every event-based removal on this instance, so the
            ' Completed handler needs UserState to know which record_no finished.
            If (Me.fensavo_remove_message_typeOperationCompleted Is Nothing) Then
                Me.fensavo_remove_message_typeOperationCompleted = AddressOf Me.Onfensavo_remove_message_typeOperationCompleted
            End If
            ' record_no is boxed into the argument array and serialized as an integer element in
            ' the request.
            Me.InvokeAsync("fensavo_remove_message_type", New Object() {company_id, company_key, record_no}, Me.fensavo_remove_message_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion path mirrors the other operations: cast the argument, then raise the
        ''' typed event with the results array.
        ''' </summary>
        Private Sub Onfensavo_remove_message_typeOperationCompleted(ByVal arg As Object)
            ' Without an event subscriber, the String reply of the removal is lost.
            If (Not (Me.fensavo_remove_message_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the String reply at index 0 when Error is Nothing and Cancelled is
                ' False.
                RaiseEvent fensavo_remove_message_typeCompleted(Me, New fensavo_remove_message_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_message_type", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_message_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String) As Boolean
            ' Four values are sent in the order company_id, company_key, record_no, name. This
            ' differs from create, which has no record_no, so the two arrays must not be copied
            ' between operations.
            Dim results() As Object = Me.Invoke("fensavo_update_message_type", New Object() {company_id, company_key, record_no, name})
            ' As with create, an empty reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_message_type(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState follow the four SOAP values and are kept out of the array,
            ' matching the blocking form's message.
            Return Me.BeginInvoke("fensavo_update_message_type", New Object() {company_id, company_key, record_no, name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_message_type(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any SOAP fault from the update is rethrown here, not at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String)
            ' This overload forwards Nothing so that only the full overload contains the delegate
            ' setup.
            Me.fensavo_update_message_typeAsync(company_id, company_key, record_no, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_message_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal userState As Object)
            ' The delegate is created on the first call and kept for later calls.
            If (Me.fensavo_update_message_typeOperationCompleted Is Nothing) Then
                Me.fensavo_update_message_typeOperationCompleted = AddressOf Me.Onfensavo_update_message_typeOperationCompleted
            End If
            ' The array must stay identical to the blocking and Begin forms, because all three map
            ' onto the same attributed method by the name string.
            Me.InvokeAsync("fensavo_update_message_type", New Object() {company_id, company_key, record_no, name}, Me.fensavo_update_message_typeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_message_typeOperationCompleted(ByVal arg As Object)
            ' The update result reaches nobody if no handler is attached when the call completes.
            If (Not (Me.fensavo_update_message_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean inside Results together with the cancellation
                ' and error state.
                RaiseEvent fensavo_update_message_typeCompleted(Me, New fensavo_update_message_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_certificate_16_1_30", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_certificate_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal replace_values As System.Data.DataSet) As Integer
            ' Fourteen values are sent: twelve strings followed by two DataSets at indices 12 and
            ' 13. quantity is a String, so any numeric formatting is up to the caller. Each
            ' DataSet is serialized as XML with its schema, so large work_orders or replace_values
            ' tables make the request larger.
            Dim results() As Object = Me.Invoke("fensavo_create_certificate_16_1_30", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders, replace_values})
            ' The Integer reply sits at index 0. CType of Nothing gives 0, which cannot be told
            ' apart from a real zero returned by the server.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_certificate_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal replace_values As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order here must follow the blocking form exactly. The six customer and part
            ' strings are all String-typed, so a swap would not be caught at compile time.
            Return Me.BeginInvoke("fensavo_create_certificate_16_1_30", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders, replace_values}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_certificate_16_1_30(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke rethrows any fault, including errors the server raises while reading the
            ' submitted DataSets.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This uses the same Integer cast as the blocking form, with the same 0-on-empty
            ' behaviour.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_certificate_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal replace_values As System.Data.DataSet)
            ' This overload forwards the fourteen values with Nothing as userState.
            Me.fensavo_create_certificate_16_1_30Async(company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders, replace_values, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_certificate_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal replace_values As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created lazily and shared by every event-based certificate request
            ' on this instance.
            If (Me.fensavo_create_certificate_16_1_30OperationCompleted Is Nothing) Then
                Me.fensavo_create_certificate_16_1_30OperationCompleted = AddressOf Me.Onfensavo_create_certificate_16_1_30OperationCompleted
            End If
            ' The two DataSets are serialized when the request is sent, so changes made to them
            ' after this call returns do not have a guaranteed effect on what is sent.
            Me.InvokeAsync("fensavo_create_certificate_16_1_30", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders, replace_values}, Me.fensavo_create_certificate_16_1_30OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_certificate_16_1_30OperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the Integer returned for the certificate is discarded.
            If (Not (Me.fensavo_create_certificate_16_1_30CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply travels inside Results to the typed Completed args.
                RaiseEvent fensavo_create_certificate_16_1_30Completed(Me, New fensavo_create_certificate_16_1_30CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_certificate_data_selection", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_certificate_data_selection(ByVal company_id As String, ByVal company_key As String, ByVal certificate_no As Integer) As System.Data.DataSet
            ' certificate_no is sent as-is, so a 0 or negative value goes to the server with no
            ' local check.
            Dim results() As Object = Me.Invoke("fensavo_get_certificate_data_selection", New Object() {company_id, company_key, certificate_no})
            ' As elsewhere, the DataSet is element 0, and an absent value becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_certificate_data_selection(ByVal company_id As String, ByVal company_key As String, ByVal certificate_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three SOAP values follow the same order as the blocking form.
            Return Me.BeginInvoke("fensavo_get_certificate_data_selection", New Object() {company_id, company_key, certificate_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_certificate_data_selection(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke must receive the IAsyncResult from the matching Begin call on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_certificate_data_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_no As Integer)
            ' This overload forwards Nothing as userState.
            Me.fensavo_get_certificate_data_selectionAsync(company_id, company_key, certificate_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_certificate_data_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_no As Integer, ByVal userState As Object)
            ' The delegate is created once and reused for every later event-based request for
            ' certificate data.
            If (Me.fensavo_get_certificate_data_selectionOperationCompleted Is Nothing) Then
                Me.fensavo_get_certificate_data_selectionOperationCompleted = AddressOf Me.Onfensavo_get_certificate_data_selectionOperationCompleted
            End If
            ' userState travels with the request and returns in the Completed args unchanged.
            Me.InvokeAsync("fensavo_get_certificate_data_selection", New Object() {company_id, company_key, certificate_no}, Me.fensavo_get_certificate_data_selectionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_certificate_data_selectionOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the certificate DataSet is dropped.
            If (Not (Me.fensavo_get_certificate_data_selectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet through the typed args built from Results.
                RaiseEvent fensavo_get_certificate_data_selectionCompleted(Me, New fensavo_get_certificate_data_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_16_1_30", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer) As String
            ' Twenty values are sent, in an order that differs from the stop-reason analysis. Here
            ' username sits at index 12, between stop_date and shift_from, while in that analysis
            ' it is at index 2. The tool id range is at 15 to 16, group_by_term at 17 and the two
            ' availability levels at 18 to 19.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level})
            ' The String reply is returned as-is, and Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState come after the twenty SOAP values and are handled by
            ' BeginInvoke itself.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_16_1_30(ByVal asyncResult As System.IAsyncResult) As String
            ' Faults from the server-side report run surface here as exceptions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer)
            ' This overload forwards all twenty values plus Nothing, which keeps the delegate
            ' setup in one overload.
            Me.fensavo_report_TAK_data_insert_16_1_30Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_30Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal userState As Object)
            ' The delegate is created lazily and kept for this instance.
            If (Me.fensavo_report_TAK_data_insert_16_1_30OperationCompleted Is Nothing) Then
                Me.fensavo_report_TAK_data_insert_16_1_30OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_16_1_30OperationCompleted
            End If
            ' The array order must match the blocking form, index for index, because the two
            ' availability Integers at the end are the only entries of a different type.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level}, Me.fensavo_report_TAK_data_insert_16_1_30OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_TAK_data_insert_16_1_30OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the String reply of the report insert is not observed.
            If (Not (Me.fensavo_report_TAK_data_insert_16_1_30CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Completed args carry the String in Results along with the error and cancel
                ' state.
                RaiseEvent fensavo_report_TAK_data_insert_16_1_30Completed(Me, New fensavo_report_TAK_data_insert_16_1_30CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_time_per_stopreason_graph_16_1_30", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_per_stopreason_graph_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
            ' Seventeen values are sent, with no username or language fields. production_time is a
            ' String at index 14, and the two availability levels are at 15 and 16.
            Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_graph_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level})
            ' The graph data is returned as a DataSet, which is Nothing when the reply is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_time_per_stopreason_graph_16_1_30(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal production_time As String, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order matches the blocking form; callback and asyncState are passed
            ' separately to BeginInvoke.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_graph_16_1_30", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, production_time, from_availability_level, to_availability_level}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_time_per_stopreason_graph_16_1_30(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for completion and rethrows any fault before the result is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking form, so the same DataSet comes back through either
            ' style.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
