' Client-side SOAP proxy calls for planning, part-setting, import-status, work-resource and
' user-settings operations on a remote web service, built on the framework's
' SoapHttpClientProtocol. Each operation puts its arguments into an object array in declared
' parameter order and hands that array, with the operation name, to one of three paths. Invoke
' blocks until the reply arrives. BeginInvoke and EndInvoke follow the IAsyncResult pattern.
' InvokeAsync follows the event pattern. Each path reads the reply from slot 0 of the returned
' array. On the event path, each operation has its own cached completion delegate and private
' handler, which raises that operation's Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the two-order bundle operation without blocking; the caller learns the outcome
        ''' only through the Completed event, so a handler must be attached before the reply comes
        ''' back or the result is lost.
        ''' </summary>
        Public Overloads Sub fensavo_create_detail_planning_bundle_with_two_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in an instance field. Every
            ' later call of this operation reuses that one delegate, so the handler can tell
            ' overlapping calls apart only by their userState.
            If (Me.fensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted = AddressOf Me.Onfensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted
            End If
            ' Argument order must match the operation's parameter order: company_id, company_key,
            ' record_no1, record_no2, use_custom_delivery_date, custom_delivery_date. For example,
            ' record_no1 = 17 goes in slot 2 and record_no2 = 42 in slot 3. Swapping them here
            ' would swap the two orders on the wire without any error. custom_delivery_date is
            ' sent as given whatever the flag holds. A non-null userState that an unfinished call
            ' of this proxy is still using is rejected by the base class.
            Me.InvokeAsync("fensavo_create_detail_planning_bundle_with_two_orders", New Object() {company_id, company_key, record_no1, record_no2, use_custom_delivery_date, custom_delivery_date}, Me.fensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the InvokeAsync request finishes. It is posted through the synchronization
        ''' context captured when the call started, so a call begun on a UI thread has its Completed
        ''' handlers run back on that thread.
        ''' </summary>
        Private Sub Onfensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' reply, including any error or cancellation, is dropped without notice.
            If (Not (Me.fensavo_create_detail_planning_bundle_with_two_ordersCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync hands to its callback. Any
                ' other type here would raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set or Cancelled is True there is no usable reply, so subscribers must check
                ' both before reading the result.
                RaiseEvent fensavo_create_detail_planning_bundle_with_two_ordersCompleted(Me, New fensavo_create_detail_planning_bundle_with_two_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value. It is split across two lines with
        ''' &amp;, so editing either piece changes the action the server sees. Literal use with
        ''' Wrapped style sends the parameters as child elements of one wrapper element named after
        ''' the operation, in the request namespace, and expects the reply wrapped in the response
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_detail_planning_bundle_with_on"& _ 
            "e_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning_bundle_with_one_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String) As Boolean
            ' Invoke blocks the calling thread until the reply arrives or the request times out.
            ' It raises SoapException for a SOAP fault and WebException for a transport failure,
            ' so the next line runs only on success. The object array must keep the order of this
            ' method's parameters, because the framework maps slots to parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning_bundle_with_one_order", New Object() {company_id, company_key, record_no1, use_custom_delivery_date, custom_delivery_date})
            ' Slot 0 holds the unwrapped return value. If it were Nothing, VB's CType would give
            ' False, which reads the same as an explicit False from the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same request as the blocking call but returns at once. The IAsyncResult it
        ''' gives back must later be passed to the matching End method. callback, when not Nothing,
        ''' may run on a worker thread rather than the caller's, and asyncState comes back through
        ''' the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_create_detail_planning_bundle_with_one_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike the event path, this uses no cached delegate and raises no Completed event;
            ' the caller owns the IAsyncResult and its completion.
            Return Me.BeginInvoke("fensavo_create_detail_planning_bundle_with_one_order", New Object() {company_id, company_key, record_no1, use_custom_delivery_date, custom_delivery_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only the IAsyncResult returned by the Begin call of this operation on this proxy.
        ''' It waits if the request is still running, and any fault or transport error surfaces here
        ''' rather than in Begin.
        ''' </summary>
        Public Function Endfensavo_create_detail_planning_bundle_with_one_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Boolean conversion as the blocking call, so both paths give identical
            ' results for one reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Without a state, a handler cannot
        ''' tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_create_detail_planning_bundle_with_one_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String)
            Me.fensavo_create_detail_planning_bundle_with_one_orderAsync(company_id, company_key, record_no1, use_custom_delivery_date, custom_delivery_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the one-order bundle call. It carries the same five service
        ''' parameters as the blocking method, plus a userState that the base class keeps with the
        ''' request and returns in the completion arguments.
        ''' </summary>
        Public Overloads Sub fensavo_create_detail_planning_bundle_with_one_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal userState As Object)
            ' The lazy check and assignment are not synchronized. Two threads starting this
            ' operation at once may each store a delegate, but both point to the same handler, so
            ' either one works.
            If (Me.fensavo_create_detail_planning_bundle_with_one_orderOperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planning_bundle_with_one_orderOperationCompleted = AddressOf Me.Onfensavo_create_detail_planning_bundle_with_one_orderOperationCompleted
            End If
            ' Slots 0 to 4 mirror the blocking method exactly. InvokeAsync finds the operation by
            ' this name string, so the string must equal the name of the attributed method in this
            ' class.
            Me.InvokeAsync("fensavo_create_detail_planning_bundle_with_one_order", New Object() {company_id, company_key, record_no1, use_custom_delivery_date, custom_delivery_date}, Me.fensavo_create_detail_planning_bundle_with_one_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the one-order bundle call. Its flow is the same as the two-order
        ''' handler above, but it builds its own typed argument class so subscribers get a
        ''' Boolean-shaped result.
        ''' </summary>
        Private Sub Onfensavo_create_detail_planning_bundle_with_one_orderOperationCompleted(ByVal arg As Object)
            ' No subscriber means nothing is raised, so a failed asynchronous call with no handler
            ' leaves no trace.
            If (Not (Me.fensavo_create_detail_planning_bundle_with_one_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so exceptions from the
                ' asynchronous path never reach the code that called InvokeAsync.
                RaiseEvent fensavo_create_detail_planning_bundle_with_one_orderCompleted(Me, New fensavo_create_detail_planning_bundle_with_one_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the company pair is sent for this operation. The reply is an ADO.NET DataSet that
        ''' the framework rebuilds from the XML in the response body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_table_sizes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_table_sizes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The slot array has just two entries, company_id then company_key. They are the same
            ' first two arguments every operation in this class sends.
            Dim results() As Object = Me.Invoke("fensavo_get_all_table_sizes", New Object() {company_id, company_key})
            ' CType to DataSet passes a Nothing slot through as Nothing, so callers must handle a
            ' missing DataSet. A slot of any other type would raise InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the table-size request. The returned IAsyncResult can be waited on
        ''' directly, or the callback can call the End method.
        ''' </summary>
        Public Function Beginfensavo_get_all_table_sizes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_all_table_sizes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishing the table-size request here rebuilds the DataSet on whatever thread calls this
        ''' method. A caller on a UI thread therefore blocks until the reply is read.
        ''' </summary>
        Public Function Endfensavo_get_all_table_sizes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with a Nothing userState, so completions of overlapping
        ''' table-size calls cannot be matched to their calls.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_table_sizesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_all_table_sizesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based table-size request. It shares its cached completion delegate with every
        ''' other table-size call on this proxy instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_table_sizesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_all_table_sizesOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_table_sizesOperationCompleted = AddressOf Me.Onfensavo_get_all_table_sizesOperationCompleted
            End If
            ' Returns before any network work completes. The DataSet arrives later in the
            ' Completed event's arguments, built from invokeArgs.Results.
            Me.InvokeAsync("fensavo_get_all_table_sizes", New Object() {company_id, company_key}, Me.fensavo_get_all_table_sizesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the table-size request. It wraps the raw results array in a typed argument
        ''' class, which exposes the DataSet to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_all_table_sizesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_table_sizesCompletedEvent) Is Nothing) Then
                ' arg carries Results as an object array whose slot 0 holds the DataSet on
                ' success.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_table_sizesCompleted(Me, New fensavo_get_all_table_sizesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction literal is split in mid-word across two concatenated strings. Both pieces
        ''' must keep their exact text for the joined action to match the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_apply_default_part_settings_to_all_par"& _ 
            "ts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_apply_default_part_settings_to_all_parts(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Like the table-size request, it sends only the company pair and returns a DataSet.
            ' What the service does and what the tables contain are decided on the server, not
            ' here.
            Dim results() As Object = Me.Invoke("fensavo_apply_default_part_settings_to_all_parts", New Object() {company_id, company_key})
            ' A Nothing slot comes back as Nothing, so callers should test for it before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking. Because this call can take any amount of server
        ''' time, the request timeout inherited from the base class applies as usual.
        ''' </summary>
        Public Function Beginfensavo_apply_default_part_settings_to_all_parts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_apply_default_part_settings_to_all_parts", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any SOAP fault raised by the server during this operation is thrown from here, not from
        ''' the Begin method.
        ''' </summary>
        Public Function Endfensavo_apply_default_part_settings_to_all_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing. Use the other overload when several of
        ''' these requests may be running at once.
        ''' </summary>
        Public Overloads Sub fensavo_apply_default_part_settings_to_all_partsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_apply_default_part_settings_to_all_partsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the request. The delegate check guarantees the handler below is the
        ''' callback for every call of this operation on this instance.
        ''' </summary>
        Public Overloads Sub fensavo_apply_default_part_settings_to_all_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_apply_default_part_settings_to_all_partsOperationCompleted Is Nothing) Then
                Me.fensavo_apply_default_part_settings_to_all_partsOperationCompleted = AddressOf Me.Onfensavo_apply_default_part_settings_to_all_partsOperationCompleted
            End If
            ' The two-slot argument array matches the blocking method's parameters in order. The
            ' name string ties this call to the attributed method above.
            Me.InvokeAsync("fensavo_apply_default_part_settings_to_all_parts", New Object() {company_id, company_key}, Me.fensavo_apply_default_part_settings_to_all_partsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this request. As with the other handlers, it raises nothing when
        ''' no subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_apply_default_part_settings_to_all_partsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_apply_default_part_settings_to_all_partsCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_apply_default_part_settings_to_all_partsCompleted(Me, New fensavo_apply_default_part_settings_to_all_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a part number as text plus two Integer record links and returns a Boolean. The
        ''' three values follow the company pair in the wrapped request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_part_setting_part_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer) As Boolean
            ' Slot order is company_id, company_key, part_no, property_record_link,
            ' property_opc_record_link. For example, part_no "A-100" with links 5 and 9 sends
            ' those three in slots 2, 3 and 4. Swapping the two Integer links here would go
            ' unnoticed at compile time.
            Dim results() As Object = Me.Invoke("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link})
            ' VB's CType yields False for a Nothing slot, so failure and a missing reply look
            ' alike to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same five service arguments. The last two parameters belong
        ''' to the IAsyncResult pattern and are not sent to the service.
        ''' </summary>
        Public Function Beginfensavo_create_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the reply the same way as the blocking method. Calling it with an IAsyncResult
        ''' from a different operation's Begin call would mismatch the expected reply.
        ''' </summary>
        Public Function Endfensavo_create_part_setting_part_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards all five service arguments unchanged and adds
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_create_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer)
            Me.fensavo_create_part_setting_part_propertyAsync(company_id, company_key, part_no, property_record_link, property_opc_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the part-property request; userState is not sent to the service but
        ''' returned with the completion.
        ''' </summary>
        Public Overloads Sub fensavo_create_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_create_part_setting_part_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_part_setting_part_propertyOperationCompleted = AddressOf Me.Onfensavo_create_part_setting_part_propertyOperationCompleted
            End If
            ' InvokeAsync returns at once. Errors such as faults or timeouts are reported later
            ' through Error in the Completed event, not thrown here.
            Me.InvokeAsync("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link}, Me.fensavo_create_part_setting_part_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the part-property request. It raises the operation's own Completed event
        ''' with a typed argument wrapper.
        ''' </summary>
        Private Sub Onfensavo_create_part_setting_part_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_part_setting_part_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag is forwarded so subscribers can ignore replies of cancelled
                ' calls.
                RaiseEvent fensavo_create_part_setting_part_propertyCompleted(Me, New fensavo_create_part_setting_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This removal operation identifies the order by a work order number sent as text, unlike
        ''' the bundle operations, which take Integer record numbers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_remove_order_from_planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_order_from_planning(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As Boolean
            ' Three slots: company_id, company_key, work_order_no. A Nothing work_order_no is
            ' still placed in slot 2, and the service decides how to treat it.
            Dim results() As Object = Me.Invoke("fensavo_remove_order_from_planning", New Object() {company_id, company_key, work_order_no})
            ' A Nothing slot converts to False here, the same value as a refusal from the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the removal; pair it with the End method on the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_remove_order_from_planning(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_remove_order_from_planning", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the removal reply arrives if it has not yet arrived, then gives the Boolean
        ''' result or rethrows the request's failure.
        ''' </summary>
        Public Function Endfensavo_remove_order_from_planning(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of several removals in flight cannot be told
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub fensavo_remove_order_from_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            Me.fensavo_remove_order_from_planningAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based removal. Pass the work order number as userState if the handler needs to
        ''' know which order a completion belongs to.
        ''' </summary>
        Public Overloads Sub fensavo_remove_order_from_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            If (Me.fensavo_remove_order_from_planningOperationCompleted Is Nothing) Then
                Me.fensavo_remove_order_from_planningOperationCompleted = AddressOf Me.Onfensavo_remove_order_from_planningOperationCompleted
            End If
            ' The argument array matches the blocking method slot for slot. Mismatching it would
            ' send values under the wrong parameter names.
            Me.InvokeAsync("fensavo_remove_order_from_planning", New Object() {company_id, company_key, work_order_no}, Me.fensavo_remove_order_from_planningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the removal request. It raises the typed Completed event only when a
        ''' subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_remove_order_from_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_remove_order_from_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_remove_order_from_planningCompleted(Me, New fensavo_remove_order_from_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a DataSet using only the company pair. The proxy keeps no cursor or position
        ''' between calls, so any notion of "next" is held by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_imported_json", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_imported_json(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-slot array; repeated calls send identical requests, and any change in the reply
            ' comes from the server side.
            Dim results() As Object = Me.Invoke("fensavo_get_next_imported_json", New Object() {company_id, company_key})
            ' Callers must allow for a Nothing DataSet as well as one whose tables are empty,
            ' since CType passes Nothing through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; overlapping calls send the same request twice, and the proxy does
        ''' nothing to stop that.
        ''' </summary>
        Public Function Beginfensavo_get_next_imported_json(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_next_imported_json", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the completed request, or throws the error the request met.
        ''' </summary>
        Public Function Endfensavo_get_next_imported_json(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_imported_jsonAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_next_imported_jsonAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the fetch. It shares one cached completion delegate across every
        ''' fetch on this instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_imported_jsonAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_next_imported_jsonOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_imported_jsonOperationCompleted = AddressOf Me.Onfensavo_get_next_imported_jsonOperationCompleted
            End If
            ' The reply reaches subscribers only as part of the Completed event's arguments;
            ' nothing is returned to this caller.
            Me.InvokeAsync("fensavo_get_next_imported_json", New Object() {company_id, company_key}, Me.fensavo_get_next_imported_jsonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the fetch. It builds the typed argument class from the raw
        ''' InvokeCompletedEventArgs fields.
        ''' </summary>
        Private Sub Onfensavo_get_next_imported_jsonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_next_imported_jsonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_next_imported_jsonCompleted(Me, New fensavo_get_next_imported_jsonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Integer record number with two free-text values, status and note, and returns a
        ''' Boolean. The strings go verbatim into the request XML, where the serializer escapes any
        ''' markup characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_imported_json_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_imported_json_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal note As String) As Boolean
            ' Slot order is company_id, company_key, record_no, status, note. For example,
            ' record_no 12 with status "done" and note "" puts 12 in slot 2 and the two strings in
            ' slots 3 and 4. Reordering status and note would swap them with no compile error,
            ' since both are String.
            Dim results() As Object = Me.Invoke("fensavo_update_imported_json_status", New Object() {company_id, company_key, record_no, status, note})
            ' A Nothing slot becomes False through CType, just like a refusal from the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same five service arguments, followed by the IAsyncResult
        ''' callback and state.
        ''' </summary>
        Public Function Beginfensavo_update_imported_json_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_imported_json_status", New Object() {company_id, company_key, record_no, status, note}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the status update started by the matching Begin call; a fault from the service
        ''' is rethrown here.
        ''' </summary>
        Public Function Endfensavo_update_imported_json_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_imported_json_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal note As String)
            Me.fensavo_update_imported_json_statusAsync(company_id, company_key, record_no, status, note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based status update. userState is kept locally and returned with the completion,
        ''' never sent to the service.
        ''' </summary>
        Public Overloads Sub fensavo_update_imported_json_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal note As String, ByVal userState As Object)
            If (Me.fensavo_update_imported_json_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_imported_json_statusOperationCompleted = AddressOf Me.Onfensavo_update_imported_json_statusOperationCompleted
            End If
            ' The array must mirror the blocking method's parameter order, because the framework
            ' binds slots to parameters by position.
            Me.InvokeAsync("fensavo_update_imported_json_status", New Object() {company_id, company_key, record_no, status, note}, Me.fensavo_update_imported_json_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the status update. It skips raising when there are no subscribers.
        ''' </summary>
        Private Sub Onfensavo_update_imported_json_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_imported_json_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_imported_json_statusCompleted(Me, New fensavo_update_imported_json_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries a whole DataSet, serialized with its schema and data. A large
        ''' DataSet therefore means a large request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_add_single_work_order_operations_to_pl"& _ 
            "anning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_single_work_order_operations_to_planning(ByVal company_id As String, ByVal company_key As String, ByVal dsOrder As System.Data.DataSet) As Boolean
            ' Three slots: company_id, company_key, dsOrder. The DataSet object is serialized when
            ' the request is written, not when this array is built.
            Dim results() As Object = Me.Invoke("fensavo_add_single_work_order_operations_to_planning", New Object() {company_id, company_key, dsOrder})
            ' Converts the Boolean reply; a Nothing slot would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' With this path the request body may be written after the method returns, so dsOrder
        ''' should stay unchanged until the request completes.
        ''' </summary>
        Public Function Beginfensavo_add_single_work_order_operations_to_planning(ByVal company_id As String, ByVal company_key As String, ByVal dsOrder As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_add_single_work_order_operations_to_planning", New Object() {company_id, company_key, dsOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the request started with the matching Begin call and gives back its Boolean, or
        ''' throws its failure.
        ''' </summary>
        Public Function Endfensavo_add_single_work_order_operations_to_planning(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The DataSet passed in is the same object the later
        ''' request serializes.
        ''' </summary>
        Public Overloads Sub fensavo_add_single_work_order_operations_to_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOrder As System.Data.DataSet)
            Me.fensavo_add_single_work_order_operations_to_planningAsync(company_id, company_key, dsOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. As with Begin, keep dsOrder unchanged until the Completed event fires,
        ''' since serialization may happen after this call returns.
        ''' </summary>
        Public Overloads Sub fensavo_add_single_work_order_operations_to_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOrder As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_add_single_work_order_operations_to_planningOperationCompleted Is Nothing) Then
                Me.fensavo_add_single_work_order_operations_to_planningOperationCompleted = AddressOf Me.Onfensavo_add_single_work_order_operations_to_planningOperationCompleted
            End If
            ' InvokeAsync receives the caller's DataSet reference in slot 2.
            Me.InvokeAsync("fensavo_add_single_work_order_operations_to_planning", New Object() {company_id, company_key, dsOrder}, Me.fensavo_add_single_work_order_operations_to_planningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the DataSet upload. Subscribers get the Boolean through the typed argument
        ''' class.
        ''' </summary>
        Private Sub Onfensavo_add_single_work_order_operations_to_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_add_single_work_order_operations_to_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_add_single_work_order_operations_to_planningCompleted(Me, New fensavo_add_single_work_order_operations_to_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-argument read that returns a DataSet. Its layout on the wire matches the
        ''' other DataSet reads in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_resources", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_resources(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company pair is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_work_resources", New Object() {company_id, company_key})
            ' A Nothing slot stays Nothing after CType, so callers must check before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the resource read.
        ''' </summary>
        Public Function Beginfensavo_get_work_resources(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_resources", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rebuilds the DataSet from the reply on the thread that calls this method.
        ''' </summary>
        Public Function Endfensavo_get_work_resources(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_resourcesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_work_resourcesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based resource read. It uses its own cached completion delegate, separate from the
        ''' other operations' delegates.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_resourcesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_work_resourcesOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_resourcesOperationCompleted = AddressOf Me.Onfensavo_get_work_resourcesOperationCompleted
            End If
            ' The result is delivered only through the Completed event.
            Me.InvokeAsync("fensavo_get_work_resources", New Object() {company_id, company_key}, Me.fensavo_get_work_resourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the resource read. It wraps the raw results in the typed argument class.
        ''' </summary>
        Private Sub Onfensavo_get_work_resourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_work_resourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_resourcesCompleted(Me, New fensavo_get_work_resourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four strings after the company pair and returns a String, not a Boolean. The
        ''' meaning of the returned text is defined by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_user_settings_string", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_user_settings_string(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal layout_string As String) As String
            ' Slot order is company_id, company_key, user_name, system_function,
            ' function_variable, layout_string. All six are String, so the compiler cannot catch a
            ' swapped pair here.
            Dim results() As Object = Me.Invoke("fensavo_save_user_settings_string", New Object() {company_id, company_key, user_name, system_function, function_variable, layout_string})
            ' CType leaves a Nothing slot as Nothing, so callers must not assume a non-empty
            ' string comes back.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the six service strings. callback and asyncState are used only
        ''' on the client.
        ''' </summary>
        Public Function Beginfensavo_save_user_settings_string(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal layout_string As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_user_settings_string", New Object() {company_id, company_key, user_name, system_function, function_variable, layout_string}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the finished request, or throws its failure.
        ''' </summary>
        Public Function Endfensavo_save_user_settings_string(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all six strings with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_user_settings_stringAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal layout_string As String)
            Me.fensavo_save_user_settings_stringAsync(company_id, company_key, user_name, system_function, function_variable, layout_string, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save. A large layout_string is sent whole in the request body.
        ''' </summary>
        Public Overloads Sub fensavo_save_user_settings_stringAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal system_function As String, ByVal function_variable As String, ByVal layout_string As String, ByVal userState As Object)
            If (Me.fensavo_save_user_settings_stringOperationCompleted Is Nothing) Then
                Me.fensavo_save_user_settings_stringOperationCompleted = AddressOf Me.Onfensavo_save_user_settings_stringOperationCompleted
            End If
            ' The argument array matches the blocking method slot for slot.
            Me.InvokeAsync("fensavo_save_user_settings_string", New Object() {company_id, company_key, user_name, system_function, function_variable, layout_string}, Me.fensavo_save_user_settings_stringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the save. It raises the typed Completed event only when a subscriber exists,
        ''' and passes Error and Cancelled through for subscribers to check.
        ''' </summary>
        Private Sub Onfensavo_save_user_settings_stringOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_user_settings_stringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_user_settings_stringCompleted(Me, New fensavo_save_user_settings_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
