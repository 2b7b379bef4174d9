' Client-side SOAP calls to a remote web service for several operations: pallet flag lookups and
' notes, material listings and receipts, OEE stop-time and run-time exports, a detailed production
' report, and scrap reporting. Each operation comes in up to three call styles, and all of them go
' through the base SoapHttpClientProtocol. The blocking style uses Invoke, the Begin/End pair uses
' BeginInvoke and EndInvoke, and the event-based Async overloads use InvokeAsync. The event-based
' path keeps one completion delegate field per operation, filled on first use and then reused,
' plus a private handler that turns InvokeCompletedEventArgs into an operation-specific event. The
' operation name string and the order of the argument array must match the declared web method,
' because the protocol binds them by name and by position. Option Strict Off allows late-bound and
' narrowing conversions in this file, but every conversion here is an explicit CType.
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
        Public Overloads Sub fensavo_report_production_report_detailed_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal include_employee_time As Boolean)
            ' Convenience overload that forwards all seventeen report arguments unchanged and
            ' passes Nothing as userState. The completed event therefore cannot tell this call
            ' apart from another one started the same way, and CancelAsync has no distinct state
            ' with which to target it.
            Me.fensavo_report_production_report_detailed_23_1_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type, include_employee_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_production_report_detailed_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal include_employee_time As Boolean, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in the
            ' field, so later calls reuse one SendOrPostCallback instead of building a new one
            ' each time.
            If (Me.fensavo_report_production_report_detailed_23_1_0OperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's private handler, so completions of this
                ' report come back to the client object that started them.
                Me.fensavo_report_production_report_detailed_23_1_0OperationCompleted = AddressOf Me.Onfensavo_report_production_report_detailed_23_1_0OperationCompleted
            End If
            ' InvokeAsync finds the web method by this exact name string and binds the array by
            ' position. The boxed values must therefore stay in the declared order: the date
            ' strings after the two Integer shifts, the machine DataSet thirteenth, then the
            ' Booleans and target_type where they are. The call returns at once, and the outcome
            ' arrives later through the stored delegate together with userState.
            Me.InvokeAsync("fensavo_report_production_report_detailed_23_1_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type, include_employee_time}, Me.fensavo_report_production_report_detailed_23_1_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous report request ends, on the synchronization context captured
        ''' by InvokeAsync; in a UI application that is normally the UI thread.
        ''' </summary>
        Private Sub Onfensavo_report_production_report_detailed_23_1_0OperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached. With no subscriber, the
            ' response and any error it carries are dropped without notice.
            If (Not (Me.fensavo_report_production_report_detailed_23_1_0CompletedEvent) Is Nothing) Then
                ' The callback parameter is untyped, so this CType recovers the
                ' InvokeCompletedEventArgs with its Results, Error, Cancelled and UserState.
                ' Results is the raw object array whose element 0 holds the return value.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along rather than thrown here, so a failed or
                ' cancelled request still raises the event, and handlers must check both before
                ' using the result.
                RaiseEvent fensavo_report_production_report_detailed_23_1_0Completed(Me, New fensavo_report_production_report_detailed_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_work_order_pallet_flag_inf"& _ 
            "o", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_work_order_pallet_flag_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_number As String, ByVal getSchema As Boolean) As System.Data.DataSet
            ' Blocking call. Invoke serializes the six arguments into a wrapped literal SOAP
            ' request under the action in the attribute, whose string is joined from two literals
            ' split mid-word, so both halves must be edited together. The thread waits for the
            ' reply, and a SOAP fault or transport failure surfaces as an exception from this
            ' line.
            Dim results() As Object = Me.Invoke("fensavo_get_object_work_order_pallet_flag_info", New Object() {company_id, company_key, card_no, work_order_no, op_number, getSchema})
            ' Element 0 of the result array is the web method's return value. If the response
            ' carries no DataSet, CType yields Nothing rather than an empty set, so callers must
            ' test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_object_work_order_pallet_flag_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_number As String, ByVal getSchema As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns an IAsyncResult. The callback
            ' runs when the request ends, and asyncState is exposed as IAsyncResult.AsyncState;
            ' getSchema must stay sixth in the array, just as in the blocking call.
            Return Me.BeginInvoke("fensavo_get_object_work_order_pallet_flag_info", New Object() {company_id, company_key, card_no, work_order_no, op_number, getSchema}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_object_work_order_pallet_flag_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the request started by the matching Begin call and rethrows any
            ' failure here. Each Begin call needs exactly one End call with the IAsyncResult it
            ' returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call: element 0 cast to DataSet, which is Nothing
            ' when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_object_work_order_pallet_flag_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_number As String, ByVal getSchema As Boolean)
            ' Passes Nothing as userState, which is fine for one request at a time; when several
            ' lookups overlap, use the other overload with a distinct state so each completed
            ' event can be matched to its card and work order.
            Me.fensavo_get_object_work_order_pallet_flag_infoAsync(company_id, company_key, card_no, work_order_no, op_number, getSchema, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_object_work_order_pallet_flag_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_number As String, ByVal getSchema As Boolean, ByVal userState As Object)
            ' The lazy check keeps a single delegate instance per client object. Because the field
            ' is only assigned and never cleared, the check succeeds only on the first
            ' asynchronous lookup.
            If (Me.fensavo_get_object_work_order_pallet_flag_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_work_order_pallet_flag_infoOperationCompleted = AddressOf Me.Onfensavo_get_object_work_order_pallet_flag_infoOperationCompleted
            End If
            ' The argument list mirrors the blocking call exactly: company_id, company_key,
            ' card_no, work_order_no, op_number, then the Boolean getSchema. A mismatch in count
            ' or order would bind values to the wrong SOAP elements.
            Me.InvokeAsync("fensavo_get_object_work_order_pallet_flag_info", New Object() {company_id, company_key, card_no, work_order_no, op_number, getSchema}, Me.fensavo_get_object_work_order_pallet_flag_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the protocol's completion notice for the pallet flag info lookup and re-raises
        ''' it as the typed event for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_object_work_order_pallet_flag_infoOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nobody listens.
            If (Not (Me.fensavo_get_object_work_order_pallet_flag_infoCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback delivers its payload as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces of the completion are copied into the typed args, so a handler
                ' sees the same result or error the blocking call would have returned or thrown.
                RaiseEvent fensavo_get_object_work_order_pallet_flag_infoCompleted(Me, New fensavo_get_object_work_order_pallet_flag_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_distinct_material_no_for_all_wor"& _ 
            "k_orders_materials", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_distinct_material_no_for_all_work_orders_materials(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company strings are sent, in the order id then key. The reply is the
            ' first element of the result array.
            Dim results() As Object = Me.Invoke("fensavo_get_distinct_material_no_for_all_work_orders_materials", New Object() {company_id, company_key})
            ' A missing DataSet in the reply becomes Nothing here, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_distinct_material_no_for_all_work_orders_materials(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form takes the same two strings, followed by the standard callback and
            ' state pair.
            Return Me.BeginInvoke("fensavo_get_distinct_material_no_for_all_work_orders_materials", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_distinct_material_no_for_all_work_orders_materials(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This must receive the IAsyncResult from the matching Begin call. Any fault raised
            ' during the request is rethrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks element 0 as DataSet, the same as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_distinct_material_no_for_all_work_orders_materialsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the full overload with a Nothing userState.
            Me.fensavo_get_distinct_material_no_for_all_work_orders_materialsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_distinct_material_no_for_all_work_orders_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate for the distinct material request is created once and then
            ' reused by every later call on this client.
            If (Me.fensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted Is Nothing) Then
                Me.fensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted = AddressOf Me.Onfensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted
            End If
            ' Queues the request and returns immediately. The completion is routed through the
            ' stored delegate to the private handler below.
            Me.InvokeAsync("fensavo_get_distinct_material_no_for_all_work_orders_materials", New Object() {company_id, company_key}, Me.fensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into the typed completed event for the distinct material
        ''' request.
        ''' </summary>
        Private Sub Onfensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted(ByVal arg As Object)
            ' The result is discarded when no handler is subscribed.
            If (Not (Me.fensavo_get_distinct_material_no_for_all_work_orders_materialsCompletedEvent) Is Nothing) Then
                ' Recovers the standard completion arguments from the callback's Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state without inspecting
                ' them. A fault therefore appears as a non-Nothing Error in the event, not as an
                ' exception on this thread.
                RaiseEvent fensavo_get_distinct_material_no_for_all_work_orders_materialsCompleted(Me, New fensavo_get_distinct_material_no_for_all_work_orders_materialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pallet_flag_history_by_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_history_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal get_headers As Boolean) As System.Data.DataSet
            ' record_no is boxed as Integer and get_headers as Boolean. Under Option Strict Off, a
            ' caller passing the string "12" for record_no has it converted to the Integer 12 at
            ' the call site, while a non-numeric string throws InvalidCastException before any
            ' request is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_history_by_record_no", New Object() {company_id, company_key, record_no, get_headers})
            ' The return value is element 0, cast to DataSet; a reply without a DataSet yields
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_pallet_flag_history_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal get_headers As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the same four-argument order, with record_no third and
            ' get_headers fourth.
            Return Me.BeginInvoke("fensavo_get_pallet_flag_history_by_record_no", New Object() {company_id, company_key, record_no, get_headers}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_pallet_flag_history_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the history request has finished and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the DataSet the same way as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_history_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal get_headers As Boolean)
            ' Without a userState, several history requests in flight cannot be told apart in the
            ' completed event, even when their record numbers differ.
            Me.fensavo_get_pallet_flag_history_by_record_noAsync(company_id, company_key, record_no, get_headers, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_history_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal get_headers As Boolean, ByVal userState As Object)
            ' Creates the delegate on first use only, so every history request from this client
            ' shares one callback instance.
            If (Me.fensavo_get_pallet_flag_history_by_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_history_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_history_by_record_noOperationCompleted
            End If
            ' Uses the same name string as the attribute-marked blocking method; changing only one
            ' of them would break the lookup that InvokeAsync performs by name.
            Me.InvokeAsync("fensavo_get_pallet_flag_history_by_record_no", New Object() {company_id, company_key, record_no, get_headers}, Me.fensavo_get_pallet_flag_history_by_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the history request, run on the context captured when the request
        ''' started.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_history_by_record_noOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the reply is lost, when no handler is attached.
            If (Not (Me.fensavo_get_pallet_flag_history_by_record_noCompletedEvent) Is Nothing) Then
                ' Casts the callback payload back to the InvokeCompletedEventArgs that InvokeAsync
                ' supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in the operation's own args type so handlers receive the
                ' DataSet through a typed event.
                RaiseEvent fensavo_get_pallet_flag_history_by_record_noCompleted(Me, New fensavo_get_pallet_flag_history_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pallet_flag_history_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_pallet_flag_history_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal note As String) As System.Data.DataSet
            ' Sends record_no as Integer and note as String. This update call still returns a
            ' DataSet, taken from element 0, so callers can read whatever the service sends back
            ' after the write.
            Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag_history_note", New Object() {company_id, company_key, record_no, note})
            ' Nothing comes back when the response holds no DataSet, so an update result must be
            ' null-checked before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_pallet_flag_history_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the note update. The request is sent, and the write may happen
            ' on the service side even if End is never called.
            Return Me.BeginInvoke("fensavo_update_pallet_flag_history_note", New Object() {company_id, company_key, record_no, note}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_pallet_flag_history_note(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke surfaces any fault from the update here. Calling it is the only way in
            ' this pattern to learn whether the write failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same element 0 unpacking as the blocking update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_pallet_flag_history_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal note As String)
            ' Forwards to the full overload with Nothing as userState.
            Me.fensavo_update_pallet_flag_history_noteAsync(company_id, company_key, record_no, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_pallet_flag_history_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal note As String, ByVal userState As Object)
            ' The delegate is stored on first use and reused by later note updates from this
            ' client.
            If (Me.fensavo_update_pallet_flag_history_noteOperationCompleted Is Nothing) Then
                Me.fensavo_update_pallet_flag_history_noteOperationCompleted = AddressOf Me.Onfensavo_update_pallet_flag_history_noteOperationCompleted
            End If
            ' The argument order must match the blocking update: company_id, company_key,
            ' record_no, note.
            Me.InvokeAsync("fensavo_update_pallet_flag_history_note", New Object() {company_id, company_key, record_no, note}, Me.fensavo_update_pallet_flag_history_noteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the finished note update into its typed completed event.
        ''' </summary>
        Private Sub Onfensavo_update_pallet_flag_history_noteOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no one subscribes, which also means an update error would go
            ' unreported.
            If (Not (Me.fensavo_update_pallet_flag_history_noteCompletedEvent) Is Nothing) Then
                ' Recovers the completion data from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through, so subscribers must check them before
                ' treating the update as done.
                RaiseEvent fensavo_update_pallet_flag_history_noteCompleted(Me, New fensavo_update_pallet_flag_history_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_material_reciept_report", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_material_reciept_report(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal strP_order As String) As System.Data.DataSet
            ' All six arguments are strings: the two company values, then machine_id, card_no,
            ' work_order_no and strP_order, in that order. Swapping two of them would not fail at
            ' compile time, because they share a type, but would send values under the wrong SOAP
            ' elements.
            Dim results() As Object = Me.Invoke("fensavo_material_reciept_report", New Object() {company_id, company_key, machine_id, card_no, work_order_no, strP_order})
            ' Element 0 is cast to DataSet; if the reply has none, the result is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_material_reciept_report(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal strP_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the six strings in the same order as the blocking form, which
            ' matters all the more because they share a type.
            Return Me.BeginInvoke("fensavo_material_reciept_report", New Object() {company_id, company_key, machine_id, card_no, work_order_no, strP_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_material_reciept_report(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the receipt report and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the report DataSet from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_material_reciept_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal strP_order As String)
            ' A userState of Nothing is used for callers who do not need to tell overlapping
            ' report requests apart.
            Me.fensavo_material_reciept_reportAsync(company_id, company_key, machine_id, card_no, work_order_no, strP_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_material_reciept_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal strP_order As String, ByVal userState As Object)
            ' The completion delegate for the receipt report is created on the first asynchronous
            ' request and then kept.
            If (Me.fensavo_material_reciept_reportOperationCompleted Is Nothing) Then
                Me.fensavo_material_reciept_reportOperationCompleted = AddressOf Me.Onfensavo_material_reciept_reportOperationCompleted
            End If
            ' Starts the receipt report without blocking; the result reaches the handler below
            ' through the stored delegate.
            Me.InvokeAsync("fensavo_material_reciept_report", New Object() {company_id, company_key, machine_id, card_no, work_order_no, strP_order}, Me.fensavo_material_reciept_reportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that converts the protocol's untyped callback into the receipt report
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_material_reciept_reportOperationCompleted(ByVal arg As Object)
            ' No event, and no error report, when no handler is attached.
            If (Not (Me.fensavo_material_reciept_reportCompletedEvent) Is Nothing) Then
                ' Casts the callback payload to the standard completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results to the typed args without checking for errors, so
                ' subscribers must check Error first.
                RaiseEvent fensavo_material_reciept_reportCompleted(Me, New fensavo_material_reciept_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_to_excel_stop_time_from_oee_d"& _ 
            "ata", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_to_excel_stop_time_from_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean) As System.Data.DataSet
            ' Sends username and grouping_criteria as strings and bolDisable_group_on_shift as a
            ' Boolean, after the company pair. Of the two OEE export kinds here, only this
            ' stop-time one carries a grouping criterion.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_to_excel_stop_time_from_oee_data", New Object() {company_id, company_key, username, grouping_criteria, bolDisable_group_on_shift})
            ' Returns the export as a DataSet from element 0, or Nothing when the reply holds
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_oee_to_excel_stop_time_from_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the stop-time export, with the same five-argument order as the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_report_oee_to_excel_stop_time_from_oee_data", New Object() {company_id, company_key, username, grouping_criteria, bolDisable_group_on_shift}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_oee_to_excel_stop_time_from_oee_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the stop-time export and otherwise returns its result array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet unpacking as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_stop_time_from_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean)
            ' Forwards with a Nothing userState.
            Me.fensavo_report_oee_to_excel_stop_time_from_oee_dataAsync(company_id, company_key, username, grouping_criteria, bolDisable_group_on_shift, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_stop_time_from_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean, ByVal userState As Object)
            ' The stop-time export keeps its own delegate field, so its completions never reach
            ' another operation's handler.
            If (Me.fensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted = AddressOf Me.Onfensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted
            End If
            ' Queues the stop-time export. The Boolean must stay last, because binding is by
            ' position.
            Me.InvokeAsync("fensavo_report_oee_to_excel_stop_time_from_oee_data", New Object() {company_id, company_key, username, grouping_criteria, bolDisable_group_on_shift}, Me.fensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the stop-time export completion into its typed event.
        ''' </summary>
        Private Sub Onfensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted(ByVal arg As Object)
            ' Skipped when there are no subscribers.
            If (Not (Me.fensavo_report_oee_to_excel_stop_time_from_oee_dataCompletedEvent) Is Nothing) Then
                ' Recovers results and status from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion values unchanged.
                RaiseEvent fensavo_report_oee_to_excel_stop_time_from_oee_dataCompleted(Me, New fensavo_report_oee_to_excel_stop_time_from_oee_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_to_excel_run_time_from_oee_da"& _ 
            "ta", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_to_excel_run_time_from_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean) As System.Data.DataSet
            ' Same four parameters as the next operation in this file; only the operation name
            ' differs. The client side behaves identically, and the name string alone decides
            ' which web method the service runs.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_to_excel_run_time_from_oee_data", New Object() {company_id, company_key, username, bolDisable_group_on_shift})
            ' Element 0 cast to DataSet, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_oee_to_excel_run_time_from_oee_data(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four arguments as the blocking run-time export.
            Return Me.BeginInvoke("fensavo_report_oee_to_excel_run_time_from_oee_data", New Object() {company_id, company_key, username, bolDisable_group_on_shift}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_oee_to_excel_run_time_from_oee_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the run-time export and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the DataSet from the result array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_run_time_from_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean)
            ' Forwards to the full overload with Nothing as userState.
            Me.fensavo_report_oee_to_excel_run_time_from_oee_dataAsync(company_id, company_key, username, bolDisable_group_on_shift, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_run_time_from_oee_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean, ByVal userState As Object)
            ' A separate delegate field keeps this run-time export's completions apart from those
            ' of the similarly named operation below.
            If (Me.fensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted = AddressOf Me.Onfensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted
            End If
            ' Starts the run-time export. Replacing this name string with the suffixed one would
            ' silently call the other web method with the same arguments.
            Me.InvokeAsync("fensavo_report_oee_to_excel_run_time_from_oee_data", New Object() {company_id, company_key, username, bolDisable_group_on_shift}, Me.fensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unsuffixed run-time export.
        ''' </summary>
        Private Sub Onfensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_report_oee_to_excel_run_time_from_oee_dataCompletedEvent) Is Nothing) Then
                ' Casts the callback argument back to the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Re-raises the completion as this operation's typed event.
                RaiseEvent fensavo_report_oee_to_excel_run_time_from_oee_dataCompleted(Me, New fensavo_report_oee_to_excel_run_time_from_oee_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_to_excel_run_time_from_oee_da"& _ 
            "ta_23_5_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean) As System.Data.DataSet
            ' The signature matches the unsuffixed run-time export argument for argument. Callers
            ' switch between the two by choosing the method, and so the operation name sent; the
            ' request body is built the same way.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0", New Object() {company_id, company_key, username, bolDisable_group_on_shift})
            ' The DataSet comes from element 0 and is Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form using the suffixed operation name with the same four arguments.
            Return Me.BeginInvoke("fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0", New Object() {company_id, company_key, username, bolDisable_group_on_shift}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the suffixed export and returns the raw results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean)
            ' Delegates with a Nothing userState.
            Me.fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0Async(company_id, company_key, username, bolDisable_group_on_shift, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal bolDisable_group_on_shift As Boolean, ByVal userState As Object)
            ' Each run-time export has its own completion delegate field, so events from the two
            ' are never mixed up.
            If (Me.fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted = AddressOf Me.Onfensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted
            End If
            ' Queues the suffixed export; the name string must match the blocking method marked
            ' with the attribute.
            Me.InvokeAsync("fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0", New Object() {company_id, company_key, username, bolDisable_group_on_shift}, Me.fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the suffixed run-time export.
        ''' </summary>
        Private Sub Onfensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0CompletedEvent) Is Nothing) Then
                ' Recovers the standard completion arguments from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completed event, with error and cancellation state passed
                ' through.
                RaiseEvent fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0Completed(Me, New fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_quantity As Double, ByVal scrap_card As String) As System.Data.DataSet
            ' scrap_quantity is boxed as Double, so an Integer quantity from a caller widens
            ' first: passing 3 sends 3.0, and 2.5 stays 2.5. machine_id, scrap_reason and
            ' scrap_card are strings, placed third, fourth and sixth.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_quantity, scrap_card})
            ' Returns the reply DataSet from element 0, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_scrap(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_quantity As Double, ByVal scrap_card As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the scrap report; the Double quantity stays fifth, between the reason
            ' and the card.
            Return Me.BeginInvoke("fensavo_report_scrap", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_quantity, scrap_card}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_scrap(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the scrap report to finish and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the DataSet the same way as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_quantity As Double, ByVal scrap_card As String)
            ' Forwards with a Nothing userState, so overlapping scrap reports cannot be told apart
            ' when they complete.
            Me.fensavo_report_scrapAsync(company_id, company_key, machine_id, scrap_reason, scrap_quantity, scrap_card, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_quantity As Double, ByVal scrap_card As String, ByVal userState As Object)
            ' Creates the scrap report's completion delegate on first use and reuses it
            ' afterwards.
            If (Me.fensavo_report_scrapOperationCompleted Is Nothing) Then
                ' Binds the delegate to this instance's scrap completion handler through
                ' AddressOf.
                Me.fensavo_report_scrapOperationCompleted = AddressOf Me.Onfensavo_report_scrapOperationCompleted
            End If
            ' Queues the scrap report and returns at once. The six values travel in the same order
            ' as in the blocking call, and userState is carried back when the request completes.
            Me.InvokeAsync("fensavo_report_scrap", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_quantity, scrap_card}, Me.fensavo_report_scrapOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
