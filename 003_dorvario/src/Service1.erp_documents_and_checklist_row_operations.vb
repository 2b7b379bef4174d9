' Exposes nine remote operations of a SOAP web service as client methods on a proxy class, plus
' the completion handler of one more, call_status_ds. Each operation comes in up to four shapes: a
' blocking call that packs its arguments into an object array and unwraps the first result, a
' Begin/End pair for the IAsyncResult pattern, and two Async overloads that start an event-based
' call. The event-based path creates a callback delegate on first use, stores it in a field for
' that operation, and hands it to InvokeAsync; the callback then re-raises the outcome as a typed
' Completed event. Every shape shares the endpoint, credentials and timeout held by the inherited
' SoapHttpClientProtocol state.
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
        ''' Completion callback for the event-based call_status_ds operation; the base class calls
        ''' it once the asynchronous request finishes, whether it succeeded, faulted or was
        ''' cancelled, and it turns the untyped argument into the typed Completed event.
        ''' </summary>
        Private Sub Oncall_status_dsOperationCompleted(ByVal arg As Object)
            ' call_status_dsCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the call_status_ds Completed event, so this test skips building event arguments when
            ' no handler is attached; the response is then simply dropped.
            If (Not (Me.call_status_dsCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so the cast
                ' cannot fail on that path; calling this method directly with another object would
                ' throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are, so a fault or a
                ' cancellation reaches the handler through the event arguments rather than as a
                ' thrown exception.
                RaiseEvent call_status_dsCompleted(Me, New call_status_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header value and the namespace of the request and
        ''' response elements; with Literal use and Wrapped style, the three parameters become child
        ''' elements of one element named after the operation, so renaming a parameter changes the
        ''' XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_documents_to_print", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_erp_documents_to_print(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name passed in, so the string must
            ' equal the method's own name, and the array must list the arguments in the declared
            ' parameter order. The call blocks until the reply arrives, and a SOAP fault comes
            ' back as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_erp_documents_to_print", New Object() {company_id, company_key, strStarted_card_no})
            ' Element 0 holds the deserialized return value; the cast yields Nothing when the
            ' reply carries no data set, so callers must check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once; the IAsyncResult must
        ''' later be handed to the matching End method, which is where the result and any error
        ''' become visible.
        ''' </summary>
        Public Function Beginfensavo_get_erp_documents_to_print(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name and argument order must match those of the blocking method
            ' exactly, because both paths are serialized from the same metadata.
            Return Me.BeginInvoke("fensavo_get_erp_documents_to_print", New Object() {company_id, company_key, strStarted_card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request begun by the Begin method finishes if it has not already done
        ''' so; passing an IAsyncResult from a different operation yields a result of the wrong
        ''' shape.
        ''' </summary>
        Public Function Endfensavo_get_erp_documents_to_print(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any exception raised during the call, so faults appear here and
            ' not in the Begin method or its callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so the completion handler
        ''' cannot tell concurrent calls to this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_erp_documents_to_printAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String)
            Me.fensavo_get_erp_documents_to_printAsync(company_id, company_key, strStarted_card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start: returns at once, and the result arrives later through the Completed
        ''' event on the synchronization context captured when the call began, such as a UI thread.
        ''' </summary>
        Public Overloads Sub fensavo_get_erp_documents_to_printAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal userState As Object)
            ' The delegate is created only on the first call and then reused by every later call
            ' on this instance, so every completion goes through the one handler below.
            If (Me.fensavo_get_erp_documents_to_printOperationCompleted Is Nothing) Then
                Me.fensavo_get_erp_documents_to_printOperationCompleted = AddressOf Me.Onfensavo_get_erp_documents_to_printOperationCompleted
            End If
            ' userState is handed back unchanged in the completion and is the key that CancelAsync
            ' uses; a non-Nothing state still in use by a pending call is rejected by the base
            ' class, so give each concurrent call its own object.
            Me.InvokeAsync("fensavo_get_erp_documents_to_print", New Object() {company_id, company_key, strStarted_card_no}, Me.fensavo_get_erp_documents_to_printOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for each finished call started through the event-based overloads above and maps the
        ''' base class arguments onto the data set result type of this operation.
        ''' </summary>
        Private Sub Onfensavo_get_erp_documents_to_printOperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is discarded, so subscribe before starting the call; a
            ' subscriber added after completion never sees it.
            If (Not (Me.fensavo_get_erp_documents_to_printCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the same four values as the base arguments; a handler
                ' should check Error and Cancelled before using the result.
                RaiseEvent fensavo_get_erp_documents_to_printCompleted(Me, New fensavo_get_erp_documents_to_printCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal wrapped binding as the other operations; this one sends a single
        ''' integer record_no after the two company values and expects a Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_internal_activity_lock_checklist_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_internal_activity_lock_checklist_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' record_no is boxed into the object array; the serializer writes it as an XML
            ' integer, so negative or zero values reach the service unchanged and are judged only
            ' there.
            Dim results() As Object = Me.Invoke("fensavo_internal_activity_lock_checklist_row", New Object() {company_id, company_key, record_no})
            ' The Boolean is unboxed from element 0; the client adds no meaning of its own, so
            ' what True and False signal is decided by the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the lock request; the Boolean outcome is read only through the
        ''' End method below.
        ''' </summary>
        Public Function Beginfensavo_internal_activity_lock_checklist_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_internal_activity_lock_checklist_row", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A transport failure or SOAP fault during the lock request surfaces here as an exception,
        ''' not as a False result.
        ''' </summary>
        Public Function Endfensavo_internal_activity_lock_checklist_row(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates to the four-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_internal_activity_lock_checklist_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_internal_activity_lock_checklist_rowAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field for this operation is separate from the fields of the other
        ''' operations, so each keeps its own lazily created delegate.
        ''' </summary>
        Public Overloads Sub fensavo_internal_activity_lock_checklist_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_internal_activity_lock_checklist_rowOperationCompleted Is Nothing) Then
                Me.fensavo_internal_activity_lock_checklist_rowOperationCompleted = AddressOf Me.Onfensavo_internal_activity_lock_checklist_rowOperationCompleted
            End If
            ' The argument array must match the blocking method's parameter order, since the same
            ' serializer metadata is used for both.
            Me.InvokeAsync("fensavo_internal_activity_lock_checklist_row", New Object() {company_id, company_key, record_no}, Me.fensavo_internal_activity_lock_checklist_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion of the lock request onto its Completed event, following the same
        ''' pattern as the other handlers.
        ''' </summary>
        Private Sub Onfensavo_internal_activity_lock_checklist_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_internal_activity_lock_checklist_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result is not checked here; the typed event arguments carry it to
                ' the handler with the error and cancel flags.
                RaiseEvent fensavo_internal_activity_lock_checklist_rowCompleted(Me, New fensavo_internal_activity_lock_checklist_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the delete request; it adds a string part_no and an integer
        ''' part_type_record_link to the two company values, four parameters in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_machine_setting_part_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_record_link As Integer) As Boolean
            ' The four arguments are sent in declared order; swapping part_no and
            ' part_type_record_link would still compile in some call forms but would serialize
            ' under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_setting_part_property", New Object() {company_id, company_key, part_no, part_type_record_link})
            ' The Boolean reply is returned as is; an exception, not False, signals a transport or
            ' SOAP failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the delete request; keep the returned IAsyncResult to pass to the End
        ''' method.
        ''' </summary>
        Public Function Beginfensavo_delete_machine_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_machine_setting_part_property", New Object() {company_id, company_key, part_no, part_type_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_machine_setting_part_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits for the reply if needed and rethrows a fault raised by the delete
            ' request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without user state for the delete request.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_record_link As Integer)
            Me.fensavo_delete_machine_setting_part_propertyAsync(company_id, company_key, part_no, part_type_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the shared completion delegate for this operation, then queues the
        ''' request through InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal part_type_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_machine_setting_part_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_machine_setting_part_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_machine_setting_part_propertyOperationCompleted
            End If
            ' Completion is raised through the delete operation's Completed event once the reply
            ' or error arrives.
            Me.InvokeAsync("fensavo_delete_machine_setting_part_property", New Object() {company_id, company_key, part_no, part_type_record_link}, Me.fensavo_delete_machine_setting_part_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion arguments for the delete request into its typed event
        ''' arguments.
        ''' </summary>
        Private Sub Onfensavo_delete_machine_setting_part_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_machine_setting_part_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at start, so handlers can update UI state without
                ' marshalling.
                RaiseEvent fensavo_delete_machine_setting_part_propertyCompleted(Me, New fensavo_delete_machine_setting_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for fensavo_get_sf88_info-style lookup: two company values plus machine_id in, a
        ''' data set out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf88_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf88_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three string arguments; Nothing for any of them is sent as a missing or nil element,
            ' and the service decides how to treat it.
            Dim results() As Object = Me.Invoke("fensavo_get_sf88_info", New Object() {company_id, company_key, machine_id})
            ' A reply without a data set yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the sf88 lookup; pair it with the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_sf88_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_sf88_info", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the data set from element 0 after waiting for the reply.
        ''' </summary>
        Public Function Endfensavo_get_sf88_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without user state for the sf88 lookup.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf88_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_sf88_infoAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other event-based starts, keyed to
        ''' this operation's own field.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf88_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_sf88_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf88_infoOperationCompleted = AddressOf Me.Onfensavo_get_sf88_infoOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_sf88_info", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_sf88_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the sf88 lookup; it raises nothing when no subscriber is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_sf88_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf88_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sf88_infoCompleted(Me, New fensavo_get_sf88_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the TAK report insert; it takes twenty-two parameters, mostly from/to pairs,
        ''' whose positions matter because the wrapped request names each element after its
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_insert_16_1_44", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
            ' The array lists all twenty-two values in declared order; start_date and stop_date
            ' are plain strings, so their format is not checked on the client and any parsing
            ' happens in the service.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
            ' The string result is passed back without inspection; Nothing is returned if the
            ' reply has no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the same twenty-two arguments followed by the callback and state;
        ''' changing the parameter list here without changing the other shapes would desynchronize
        ''' them.
        ''' </summary>
        Public Function Beginfensavo_report_TAK_data_insert_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string produced by the report insert, or rethrows its fault.
        ''' </summary>
        Public Function Endfensavo_report_TAK_data_insert_16_1_44(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards every argument unchanged and adds Nothing as user state, so it must be edited
        ''' in step with the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            Me.fensavo_report_TAK_data_insert_16_1_44Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based start for the report insert; the lazy delegate and InvokeAsync follow
        ''' the same order as in the other operations.
        ''' </summary>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_44Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            If (Me.fensavo_report_TAK_data_insert_16_1_44OperationCompleted Is Nothing) Then
                Me.fensavo_report_TAK_data_insert_16_1_44OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_16_1_44OperationCompleted
            End If
            ' The argument array here must stay identical in order to the blocking method's array.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_16_1_44", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_16_1_44OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the report insert's completion, mapping the base arguments onto its typed
        ''' Completed event.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_16_1_44OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_TAK_data_insert_16_1_44CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_TAK_data_insert_16_1_44Completed(Me, New fensavo_report_TAK_data_insert_16_1_44CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for SF158; its seventeen parameters are the same names in the same order as the
        ''' first seventeen of the TAK report, without group_by_term, the availability levels and
        ''' the part range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF158", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF158(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String) As String
            ' Seventeen values in declared order; as with the TAK report, the date strings are
            ' forwarded as given.
            Dim results() As Object = Me.Invoke("fensavo_SF158", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to})
            ' The string reply is returned unchanged, with Nothing when the reply carries no
            ' value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of SF158 with the seventeen arguments followed by the callback and state.
        ''' </summary>
        Public Function Beginfensavo_SF158(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF158", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the SF158 string or rethrows its fault.
        ''' </summary>
        Public Function Endfensavo_SF158(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it forwards all seventeen arguments to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_SF158Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String)
            Me.fensavo_SF158Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of SF158 using its own completion delegate field.
        ''' </summary>
        Public Overloads Sub fensavo_SF158Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal userState As Object)
            If (Me.fensavo_SF158OperationCompleted Is Nothing) Then
                Me.fensavo_SF158OperationCompleted = AddressOf Me.Onfensavo_SF158OperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF158", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, Me.fensavo_SF158OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the SF158 completion into its typed event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_SF158OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF158CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF158Completed(Me, New fensavo_SF158CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp;, which Visual Basic joins into one
        ''' constant at compile time, so the value sent is the unbroken operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_checklist_va" & _
            "lue_by_name_16_1_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_checklist_value_by_name_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal status As Integer, ByVal question_note As String, ByVal employee As String) As Boolean
            ' Seven arguments: record_no and status are integers, the other five are strings, and
            ' they must keep this order to match the wrapped request elements.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_checklist_value_by_name_16_1_15", New Object() {company_id, company_key, record_no, entered_value, status, question_note, employee})
            ' Boolean reply from the checklist update; failures arrive as exceptions rather than
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the checklist update with its seven arguments plus callback and state.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_checklist_value_by_name_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal status As Integer, ByVal question_note As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_checklist_value_by_name_16_1_15", New Object() {company_id, company_key, record_no, entered_value, status, question_note, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean of the checklist update after waiting for it, or rethrows its fault.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_checklist_value_by_name_16_1_15(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without user state for the checklist update.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_checklist_value_by_name_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal status As Integer, ByVal question_note As String, ByVal employee As String)
            Me.fensavo_update_internal_activity_checklist_value_by_name_16_1_15Async(company_id, company_key, record_no, entered_value, status, question_note, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up this operation's completion delegate on first use before queuing the request.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_checklist_value_by_name_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal entered_value As String, ByVal status As Integer, ByVal question_note As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted
            End If
            Me.InvokeAsync("fensavo_update_internal_activity_checklist_value_by_name_16_1_15", New Object() {company_id, company_key, record_no, entered_value, status, question_note, employee}, Me.fensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the checklist update; without a subscriber the Boolean result is
        ''' dropped.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_internal_activity_checklist_value_by_name_16_1_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_internal_activity_checklist_value_by_name_16_1_15Completed(Me, New fensavo_update_internal_activity_checklist_value_by_name_16_1_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the mtbf production report; the action string is joined from two literals as
        ''' above, and the method sends eleven parameters ending with two Boolean flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_machine_16_1" & _
            "_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_mtbf_production_report_machine_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean) As System.Data.DataSet
            ' stop_reason and machines_in_line are boxed Booleans and serialize as XML true/false;
            ' the date, shift and part ranges go as strings.
            Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_machine_16_1_15", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line})
            ' The reply's data set is returned as is, or Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the mtbf report with the eleven arguments plus callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_mtbf_production_report_machine_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_mtbf_production_report_machine_16_1_15", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the mtbf report and returns its data set, or rethrows the fault.
        ''' </summary>
        Public Function Endfensavo_get_mtbf_production_report_machine_16_1_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without user state for the mtbf report.
        ''' </summary>
        Public Overloads Sub fensavo_get_mtbf_production_report_machine_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean)
            Me.fensavo_get_mtbf_production_report_machine_16_1_15Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the mtbf report; the two Boolean flags keep their position at the
        ''' end of the argument list.
        ''' </summary>
        Public Overloads Sub fensavo_get_mtbf_production_report_machine_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted Is Nothing) Then
                Me.fensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_mtbf_production_report_machine_16_1_15", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line}, Me.fensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the mtbf report's typed Completed event from the base completion arguments.
        ''' </summary>
        Private Sub Onfensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_mtbf_production_report_machine_16_1_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_mtbf_production_report_machine_16_1_15Completed(Me, New fensavo_get_mtbf_production_report_machine_16_1_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the active internal activity events query; the action string is again joined
        ''' from two literals, and the method takes nine parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_events_active_16_" & _
            "1_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_events_active_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String) As System.Data.DataSet
            ' event_internal_activity_id is the only integer among the nine arguments and sits
            ' eighth, between event_type and part_type_id.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_events_active_16_1_15", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id})
            ' Returns the data set from element 0, or Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the events query; only the blocking and Begin/End shapes are offered for
        ''' it.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_events_active_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_events_active_16_1_15", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the events data set once the request begun by the Begin method completes,
        ''' rethrowing any fault raised during it.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_events_active_16_1_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
