' Wraps remote SOAP web-service operations as client calls: saving and loading grid and
' multi-table choices, push-over machine lists and items, activity and quality schedules,
' languages and company translations, password generation, web login, and part information.
' Operations are exposed in up to three styles: a blocking method that calls Invoke and casts the
' first returned value, a Begin/End pair over BeginInvoke and EndInvoke, and an Async overload
' pair that goes through InvokeAsync to a private completion handler, which raises a matching
' Completed event. Every call sends the company id and company key first, then the operation's own
' values, in the order the attributed method declares them. The Async path keeps one completion
' delegate per operation in a field, created on first use and reused after that.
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
        
        ''' <summary>
        ''' Shorter overload that forwards with a Nothing user state. The Completed event then
        ''' reports Nothing as UserState, so overlapping calls started this way cannot be told apart
        ''' by their state.
        ''' </summary>
        Public Overloads Sub fensavo_save_grid_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal strData_string As String)
            Me.fensavo_save_grid_choicesAsync(company_id, company_key, strUsername, strRoutine_name, strData_string, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the save-grid-choices call and returns without waiting. The five strings are
        ''' serialized in array order, so that order must stay the same as the operation's declared
        ''' parameters. Success or failure is reported only through the matching Completed event,
        ''' not as an exception from this method.
        ''' </summary>
        Public Overloads Sub fensavo_save_grid_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal strData_string As String, ByVal userState As Object)
            ' Creates the completion delegate only while the field is Nothing. Later calls reuse
            ' the stored delegate instead of building a new one each time.
            If (Me.fensavo_save_grid_choicesOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the event is raised by the
                ' proxy that started the call.
                Me.fensavo_save_grid_choicesOperationCompleted = AddressOf Me.Onfensavo_save_grid_choicesOperationCompleted
            End If
            ' InvokeAsync finds the operation's metadata by this name string, so it must stay
            ' equal to the name of the operation's attributed method. The completion delegate is
            ' posted through the synchronization context captured when the call starts, so in a UI
            ' program the handler runs on that UI thread. A non-Nothing userState still held by a
            ' pending call is rejected by the base class, and the same value can be passed to
            ' CancelAsync to abort this call.
            Me.InvokeAsync("fensavo_save_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name, strData_string}, Me.fensavo_save_grid_choicesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class when the call ends. It
        ''' copies Results, Error, Cancelled and UserState into the operation's own event-args type.
        ''' </summary>
        Private Sub Onfensavo_save_grid_choicesOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps a hidden backing field for each event, named after the event plus
            ' "Event". It is Nothing while no handler is attached, and in that case the outcome is
            ' silently dropped, including any error.
            If (Not (Me.fensavo_save_grid_choicesCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes InvokeCompletedEventArgs to its
                ' callback. Calling this handler directly with another object would raise
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised for failed and cancelled calls too. Handlers must check
                ' Error and Cancelled before they rely on the result values carried in Results.
                RaiseEvent fensavo_save_grid_choicesCompleted(Me, New fensavo_save_grid_choicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the request body is one element named after the
        ''' operation in the request namespace, with one child element per parameter, named after
        ''' that parameter. Renaming a parameter here therefore changes the XML the server receives.
        ''' The first argument is the SOAPAction value and must match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_multitable_saved_choices", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_multitable_saved_choices(ByVal company_id As String, ByVal company_key As String, ByVal strusername As String, ByVal strRoutine As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It serializes the array
            ' by position against this method's parameters and throws SoapException for a server
            ' fault or WebException for a transport failure.
            Dim results() As Object = Me.Invoke("fensavo_get_multitable_saved_choices", New Object() {company_id, company_key, strusername, strRoutine})
            ' results(0) holds the return value. If the response carries no DataSet, results(0) is
            ' Nothing and CType passes Nothing through, so callers must allow for a Nothing
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request and returns at once. The IAsyncResult must later be handed to
        ''' the End method below to collect the DataSet or the exception.
        ''' </summary>
        Public Function Beginfensavo_get_multitable_saved_choices(ByVal company_id As String, ByVal company_key As String, ByVal strusername As String, ByVal strRoutine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' When given, callback runs on a worker thread once the response is ready, not on the
            ' caller's thread. That differs from the Async/Completed path, which posts to the
            ' captured context.
            Return Me.BeginInvoke("fensavo_get_multitable_saved_choices", New Object() {company_id, company_key, strusername, strRoutine}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the request has not finished yet. A fault or transport error from the call is
        ''' thrown here, not inside the callback.
        ''' </summary>
        Public Function Endfensavo_get_multitable_saved_choices(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' asyncResult must come from the matching Begin method on this same proxy instance. A
            ' result from another operation would hold that operation's values and could fail the
            ' cast below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking method: the first entry is the return value, and
            ' Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. Use the other overload to tell overlapping calls
        ''' apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_multitable_saved_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strusername As String, ByVal strRoutine As String)
            Me.fensavo_get_multitable_saved_choicesAsync(company_id, company_key, strusername, strRoutine, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the multi-table choices query. The four strings go out in this
        ''' order, matching the blocking method's parameters.
        ''' </summary>
        Public Overloads Sub fensavo_get_multitable_saved_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strusername As String, ByVal strRoutine As String, ByVal userState As Object)
            ' Lazily creates and caches the handler delegate for this operation, as the other
            ' Async methods do for theirs.
            If (Me.fensavo_get_multitable_saved_choicesOperationCompleted Is Nothing) Then
                Me.fensavo_get_multitable_saved_choicesOperationCompleted = AddressOf Me.Onfensavo_get_multitable_saved_choicesOperationCompleted
            End If
            ' The operation name string ties this call to the attributed method of the same name,
            ' where its SOAP metadata is read.
            Me.InvokeAsync("fensavo_get_multitable_saved_choices", New Object() {company_id, company_key, strusername, strRoutine}, Me.fensavo_get_multitable_saved_choicesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context when the multi-table query ends, and wraps the base class's
        ''' completion data in this operation's event-args type.
        ''' </summary>
        Private Sub Onfensavo_get_multitable_saved_choicesOperationCompleted(ByVal arg As Object)
            ' With no subscriber to the Completed event, the returned DataSet or error is
            ' discarded.
            If (Not (Me.fensavo_get_multitable_saved_choicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_multitable_saved_choicesCompleted(Me, New fensavo_get_multitable_saved_choicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes only the two company credentials, so its request body wraps just
        ''' those two child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_push_over_list_machines", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_push_over_list_machines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has two entries, which must stay in step with the two parameters of this
            ' method.
            Dim results() As Object = Me.Invoke("fensavo_get_push_over_list_machines", New Object() {company_id, company_key})
            ' A Nothing result reaches the caller as Nothing, not as an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine-list query; pair each call with exactly one call to the End
        ''' method below.
        ''' </summary>
        Public Function Beginfensavo_get_push_over_list_machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are not part of the request; they are handed back through
            ' the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_push_over_list_machines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unpacks the machine-list response, and rethrows any error raised during
        ''' the call.
        ''' </summary>
        Public Function Endfensavo_get_push_over_list_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_push_over_list_machinesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_push_over_list_machinesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking machine-list query whose result arrives through the matching Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_get_push_over_list_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The cached delegate is built only on the first Async call for this operation.
            If (Me.fensavo_get_push_over_list_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_push_over_list_machinesOperationCompleted = AddressOf Me.Onfensavo_get_push_over_list_machinesOperationCompleted
            End If
            ' Only the two credential strings are serialized for this request.
            Me.InvokeAsync("fensavo_get_push_over_list_machines", New Object() {company_id, company_key}, Me.fensavo_get_push_over_list_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion data into this operation's event-args type before
        ''' raising the event.
        ''' </summary>
        Private Sub Onfensavo_get_push_over_list_machinesOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when nothing is subscribed, so errors from an unobserved call are
            ' not surfaced anywhere.
            If (Not (Me.fensavo_get_push_over_list_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_push_over_list_machinesCompleted(Me, New fensavo_get_push_over_list_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped-literal binding as the other operations, with the items array sent as one
        ''' child element that holds the items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_push_over_items", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_push_over_items(ByVal company_id As String, ByVal company_key As String, ByVal arlSaved_items() As Object, ByVal strUsername As String, ByVal strRoutine_name As String) As System.Data.DataSet
            ' arlSaved_items is typed Object(), so each element is written with its runtime type.
            ' Every element must be of a type the XML serializer can write, or Invoke throws
            ' before the request is sent.
            Dim results() As Object = Me.Invoke("fensavo_save_push_over_items", New Object() {company_id, company_key, arlSaved_items, strUsername, strRoutine_name})
            ' The server's reply to the save is read as a DataSet, or Nothing when none comes
            ' back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The array reference is captured in the argument list and serialized when the request is
        ''' written. Changing its elements before Begin returns can therefore alter what is sent.
        ''' </summary>
        Public Function Beginfensavo_save_push_over_items(ByVal company_id As String, ByVal company_key As String, ByVal arlSaved_items() As Object, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_push_over_items", New Object() {company_id, company_key, arlSaved_items, strUsername, strRoutine_name}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the save reply, throwing here if the save failed on the server or in transit.
        ''' </summary>
        Public Function Endfensavo_save_push_over_items(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state; the same five arguments are passed unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_save_push_over_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal arlSaved_items() As Object, ByVal strUsername As String, ByVal strRoutine_name As String)
            Me.fensavo_save_push_over_itemsAsync(company_id, company_key, arlSaved_items, strUsername, strRoutine_name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking save of push-over items. Unlike the blocking form, failures never throw
        ''' from here but arrive in the Completed event's Error.
        ''' </summary>
        Public Overloads Sub fensavo_save_push_over_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal arlSaved_items() As Object, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal userState As Object)
            If (Me.fensavo_save_push_over_itemsOperationCompleted Is Nothing) Then
                Me.fensavo_save_push_over_itemsOperationCompleted = AddressOf Me.Onfensavo_save_push_over_itemsOperationCompleted
            End If
            ' Argument order here must match both the blocking method and the Begin method,
            ' because all three share the same operation metadata.
            Me.InvokeAsync("fensavo_save_push_over_items", New Object() {company_id, company_key, arlSaved_items, strUsername, strRoutine_name}, Me.fensavo_save_push_over_itemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the items save; it repackages the base class's results for the
        ''' operation's event.
        ''' </summary>
        Private Sub Onfensavo_save_push_over_itemsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the save outcome is ignored.
            If (Not (Me.fensavo_save_push_over_itemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_push_over_itemsCompleted(Me, New fensavo_save_push_over_itemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Schedules query, keyed only by the two company credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_schedules", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_schedules(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the schedules DataSet or a fault comes back.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_schedules", New Object() {company_id, company_key})
            ' Nothing passes through if the response carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the schedules query; the callback runs on a worker thread when the response is
        ''' ready.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_schedules", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the Begin method just above.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_schedulesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based schedules query; the delegate cache and name lookup follow the same rules as
        ''' the other Async methods.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_schedulesOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_schedulesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_schedulesOperationCompleted
            End If
            ' Only the two credentials are sent.
            Me.InvokeAsync("fensavo_get_internal_activity_schedules", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_schedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the schedules Completed event with the results, error, cancel flag and user state
        ''' taken from the base class.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_schedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_schedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_schedulesCompleted(Me, New fensavo_get_internal_activity_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is built from two literals joined with &amp;; the second is empty, so
        ''' the action is just the first literal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_running_order_quality_schedule"& _ 
            "", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_order_quality_schedule(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strQuality_schedule As String) As Boolean
            ' machine_id and strQuality_schedule are sent as plain strings, in that order, after
            ' the credentials.
            Dim results() As Object = Me.Invoke("fensavo_update_running_order_quality_schedule", New Object() {company_id, company_key, machine_id, strQuality_schedule})
            ' With Option Strict Off, CType converts results(0) at run time. A Nothing value
            ' becomes False, so False can mean either a negative answer or no value in the
            ' response.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the quality-schedule update; the Boolean is read later through the End
        ''' method.
        ''' </summary>
        Public Function Beginfensavo_update_running_order_quality_schedule(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strQuality_schedule As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_order_quality_schedule", New Object() {company_id, company_key, machine_id, strQuality_schedule}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows a fault from the update, or returns the Boolean reply.
        ''' </summary>
        Public Function Endfensavo_update_running_order_quality_schedule(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form: Nothing turns into False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Nothing user state; the event handler sees UserState as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_order_quality_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strQuality_schedule As String)
            Me.fensavo_update_running_order_quality_scheduleAsync(company_id, company_key, machine_id, strQuality_schedule, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update without blocking. The Boolean reply is inside the Completed event's
        ''' args, not returned here.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_order_quality_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strQuality_schedule As String, ByVal userState As Object)
            If (Me.fensavo_update_running_order_quality_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_update_running_order_quality_scheduleOperationCompleted = AddressOf Me.Onfensavo_update_running_order_quality_scheduleOperationCompleted
            End If
            ' The four-item array must keep machine_id before strQuality_schedule to match the
            ' operation's parameter order.
            Me.InvokeAsync("fensavo_update_running_order_quality_schedule", New Object() {company_id, company_key, machine_id, strQuality_schedule}, Me.fensavo_update_running_order_quality_scheduleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the quality-schedule update.
        ''' </summary>
        Private Sub Onfensavo_update_running_order_quality_scheduleOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_running_order_quality_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_running_order_quality_scheduleCompleted(Me, New fensavo_update_running_order_quality_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Languages query, using only the company credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_languages", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_languages(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks for the reply; faults are thrown as exceptions.
            Dim results() As Object = Me.Invoke("fensavo_get_languages", New Object() {company_id, company_key})
            ' The reply DataSet is returned as received, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the languages query on a background path and returns immediately.
        ''' </summary>
        Public Function Beginfensavo_get_languages(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_languages", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the languages DataSet once the matching Begin call completes.
        ''' </summary>
        Public Function Endfensavo_get_languages(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_languagesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_languagesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based languages query; results are delivered on the captured synchronization
        ''' context.
        ''' </summary>
        Public Overloads Sub fensavo_get_languagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_languagesOperationCompleted Is Nothing) Then
                Me.fensavo_get_languagesOperationCompleted = AddressOf Me.Onfensavo_get_languagesOperationCompleted
            End If
            ' Only the two credential strings go into the request.
            Me.InvokeAsync("fensavo_get_languages", New Object() {company_id, company_key}, Me.fensavo_get_languagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the languages query outcome for the Completed event, if one is subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_languagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_languagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_languagesCompleted(Me, New fensavo_get_languagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet parameter is serialized into the request as one child element named ds;
        ''' renaming the parameter renames that element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_company_specific_translation", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_company_specific_translation(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
            ' The DataSet goes out with the credentials in a three-entry array; Invoke serializes
            ' its schema and rows into the request body.
            Dim results() As Object = Me.Invoke("fensavo_update_company_specific_translation", New Object() {company_id, company_key, ds})
            ' The Boolean reply is converted with CType, so a Nothing value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the translation update. The DataSet is serialized when the request is
        ''' written, not when this method is called.
        ''' </summary>
        Public Function Beginfensavo_update_company_specific_translation(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_company_specific_translation", New Object() {company_id, company_key, ds}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply or rethrows the call's error.
        ''' </summary>
        Public Function Endfensavo_update_company_specific_translation(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing becomes False here as well.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_company_specific_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_update_company_specific_translationAsync(company_id, company_key, ds, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking translation update. Keep ds unchanged until the Completed event fires,
        ''' because it is serialized during the call.
        ''' </summary>
        Public Overloads Sub fensavo_update_company_specific_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_company_specific_translationOperationCompleted Is Nothing) Then
                Me.fensavo_update_company_specific_translationOperationCompleted = AddressOf Me.Onfensavo_update_company_specific_translationOperationCompleted
            End If
            ' Three-entry array: credentials first, then the DataSet.
            Me.InvokeAsync("fensavo_update_company_specific_translation", New Object() {company_id, company_key, ds}, Me.fensavo_update_company_specific_translationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that hands the translation update result to subscribers.
        ''' </summary>
        Private Sub Onfensavo_update_company_specific_translationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_company_specific_translationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_company_specific_translationCompleted(Me, New fensavo_update_company_specific_translationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Password-generation operation; the single extra value is sent in an element named
        ''' mail_adress after the parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_Monitor_generate_password", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_Monitor_generate_password(ByVal company_id As String, ByVal company_key As String, ByVal mail_adress As String) As String
            ' The address string is sent unchanged after the two credentials.
            Dim results() As Object = Me.Invoke("fensavo_Monitor_generate_password", New Object() {company_id, company_key, mail_adress})
            ' The reply is a string; if results(0) is Nothing, CType keeps it as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the password request and returns at once.
        ''' </summary>
        Public Function Beginfensavo_Monitor_generate_password(ByVal company_id As String, ByVal company_key As String, ByVal mail_adress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_Monitor_generate_password", New Object() {company_id, company_key, mail_adress}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault, otherwise returns the string reply, which may be Nothing.
        ''' </summary>
        Public Function Endfensavo_Monitor_generate_password(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_Monitor_generate_passwordAsync(ByVal company_id As String, ByVal company_key As String, ByVal mail_adress As String)
            Me.fensavo_Monitor_generate_passwordAsync(company_id, company_key, mail_adress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based password request; the string reply is delivered only through the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_Monitor_generate_passwordAsync(ByVal company_id As String, ByVal company_key As String, ByVal mail_adress As String, ByVal userState As Object)
            If (Me.fensavo_Monitor_generate_passwordOperationCompleted Is Nothing) Then
                Me.fensavo_Monitor_generate_passwordOperationCompleted = AddressOf Me.Onfensavo_Monitor_generate_passwordOperationCompleted
            End If
            ' The three values are serialized in this order.
            Me.InvokeAsync("fensavo_Monitor_generate_password", New Object() {company_id, company_key, mail_adress}, Me.fensavo_Monitor_generate_passwordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the password Completed event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_Monitor_generate_passwordOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_Monitor_generate_passwordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_Monitor_generate_passwordCompleted(Me, New fensavo_Monitor_generate_passwordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Web login operation taking an email and a password after the credentials; the reply is a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_login_web", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_login_web(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal password As String) As System.Data.DataSet
            ' The password is passed into the request as given, with no processing here.
            Dim results() As Object = Me.Invoke("fensavo_login_web", New Object() {company_id, company_key, strEmail, password})
            ' Returns the login reply DataSet, or Nothing when none is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the login; its reply is collected through the End method.
        ''' </summary>
        Public Function Beginfensavo_login_web(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_login_web", New Object() {company_id, company_key, strEmail, password}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows a login fault or returns the DataSet from the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_login_web(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_login_webAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal password As String)
            Me.fensavo_login_webAsync(company_id, company_key, strEmail, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking login whose reply comes back through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_login_webAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmail As String, ByVal password As String, ByVal userState As Object)
            If (Me.fensavo_login_webOperationCompleted Is Nothing) Then
                Me.fensavo_login_webOperationCompleted = AddressOf Me.Onfensavo_login_webOperationCompleted
            End If
            ' strEmail is sent before password; keep this order in step with the other login
            ' methods.
            Me.InvokeAsync("fensavo_login_web", New Object() {company_id, company_key, strEmail, password}, Me.fensavo_login_webOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the login call.
        ''' </summary>
        Private Sub Onfensavo_login_webOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_login_webCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_login_webCompleted(Me, New fensavo_login_webCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Part-info query with five string parameters. Because all five are strings, swapping two
        ''' of them compiles without error but sends wrong values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_all_part_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_part_info(ByVal company_id As String, ByVal company_key As String, ByVal strUser_name As String, ByVal strCustomer_code As String, ByVal strSession_id As String) As System.Data.DataSet
            ' Order: credentials, user name, customer code, session id.
            Dim results() As Object = Me.Invoke("fensavo_get_all_part_info", New Object() {company_id, company_key, strUser_name, strCustomer_code, strSession_id})
            ' The reply DataSet passes through CType, so Nothing stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the part-info query; the argument array must match the blocking method's order.
        ''' </summary>
        Public Function Beginfensavo_get_all_part_info(ByVal company_id As String, ByVal company_key As String, ByVal strUser_name As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_all_part_info", New Object() {company_id, company_key, strUser_name, strCustomer_code, strSession_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the part-info reply or rethrows its error.
        ''' </summary>
        Public Function Endfensavo_get_all_part_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser_name As String, ByVal strCustomer_code As String, ByVal strSession_id As String)
            Me.fensavo_get_all_part_infoAsync(company_id, company_key, strUser_name, strCustomer_code, strSession_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based part-info query.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_part_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser_name As String, ByVal strCustomer_code As String, ByVal strSession_id As String, ByVal userState As Object)
            If (Me.fensavo_get_all_part_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_part_infoOperationCompleted = AddressOf Me.Onfensavo_get_all_part_infoOperationCompleted
            End If
            ' Same five-string order as the blocking and Begin methods.
            Me.InvokeAsync("fensavo_get_all_part_info", New Object() {company_id, company_key, strUser_name, strCustomer_code, strSession_id}, Me.fensavo_get_all_part_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the part-info outcome for the Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_all_part_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_part_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_part_infoCompleted(Me, New fensavo_get_all_part_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Export operation with six string parameters. Here the customer code comes before the
        ''' email and session id, unlike the part-info query, where the user name precedes the
        ''' customer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_export_part_info_org", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_export_part_info_org(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Order: credentials, customer code, email, session id, part number.
            Dim results() As Object = Me.Invoke("fensavo_export_part_info_org", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no})
            ' Returns the export reply DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the export; the same six strings are passed in the same order.
        ''' </summary>
        Public Function Beginfensavo_export_part_info_org(ByVal company_id As String, ByVal company_key As String, ByVal strCustomer_code As String, ByVal strEmail_adress As String, ByVal strSession_id As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_export_part_info_org", New Object() {company_id, company_key, strCustomer_code, strEmail_adress, strSession_id, strPart_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the export started by the Begin method above and rethrows any error from it.
        ''' </summary>
        Public Function Endfensavo_export_part_info_org(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for completion if the response has not arrived yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first entry is the export's DataSet return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
