' Exposes a set of remote SOAP operations as ordinary methods that return a DataSet, String or
' Boolean. For each operation, the arguments are packed into an object array in parameter order
' and passed by method name to the SoapHttpClientProtocol base class. The base class serializes
' the request, sends it, and returns an array whose first element is cast to the declared type.
' Begin/End pairs split the same call around an IAsyncResult. The Async overloads route completion
' through a lazily created delegate field into a handler that raises a typed Completed event.
' Those delegate fields and event backing fields belong to the proxy instance and are shared by
' every call made through it.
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
        ''' Nothing is raised unless fensavo_verify_dashboard_quick_loginCompleted has a subscriber;
        ''' otherwise the outcome of the call is lost.
        ''' </summary>
        Private Sub Onfensavo_verify_dashboard_quick_loginOperationCompleted(ByVal arg As Object)
            ' VB gives each event a hidden backing field named after the event plus Event. Testing
            ' that field for Nothing tells the handler whether any subscriber exists before it
            ' builds the EventArgs object.
            If (Not (Me.fensavo_verify_dashboard_quick_loginCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync hands back to the
                ' completion delegate. The cast would throw InvalidCastException if this handler
                ' were ever wired to a source that passes anything else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, not thrown, so a failed or cancelled call
                ' still reaches subscribers. Each subscriber must check Error before trusting the
                ' result.
                RaiseEvent fensavo_verify_dashboard_quick_loginCompleted(Me, New fensavo_verify_dashboard_quick_loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the base class builds one request element named after the
        ''' operation in the request namespace, with one child element per parameter. It expects the
        ''' reply in the response namespace and sends the first attribute argument as the SOAPAction
        ''' header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_jh_ws_template", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_jh_ws_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' equal the method's own name. The array must list the arguments in declaration order,
            ' so company_id "C1" becomes the first element and company_key the second.
            Dim results() As Object = Me.Invoke("fensavo_jh_ws_template", New Object() {company_id, company_key})
            ' The returned array holds the return value first, followed by any out parameters, so
            ' index 0 is the DataSet. A SOAP fault or transport error is thrown from Invoke and
            ' never reaches this cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. Pass the returned IAsyncResult exactly once to
        ''' Endfensavo_jh_ws_template to collect the result.
        ''' </summary>
        Public Function Beginfensavo_jh_ws_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike the Async overloads, BeginInvoke does not post completion through the
            ' SynchronizationContext. callback may run on a thread-pool thread, so UI code has to
            ' marshal back before touching controls.
            Return Me.BeginInvoke("fensavo_jh_ws_template", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call finishes if it has not already done so. Any fault or network error
        ''' from the request is rethrown here rather than at Begin, so callers that skip End never
        ''' see failures.
        ''' </summary>
        Public Function Endfensavo_jh_ws_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The base class allows several
        ''' such calls in flight at once, but their completions cannot then be told apart by
        ''' UserState in the Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_jh_ws_templateAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_jh_ws_templateAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-Nothing userState must be unique among this proxy's outstanding asynchronous
        ''' calls. The base class rejects a second call that reuses a state object still in flight.
        ''' </summary>
        Public Overloads Sub fensavo_jh_ws_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in the field, so later
            ' calls for this operation reuse the same delegate instance.
            If (Me.fensavo_jh_ws_templateOperationCompleted Is Nothing) Then
                Me.fensavo_jh_ws_templateOperationCompleted = AddressOf Me.Onfensavo_jh_ws_templateOperationCompleted
            End If
            ' The completion callback is posted through the SynchronizationContext that is current
            ' at this point. A call started on a UI thread therefore raises
            ' fensavo_jh_ws_templateCompleted back on that thread.
            Me.InvokeAsync("fensavo_jh_ws_template", New Object() {company_id, company_key}, Me.fensavo_jh_ws_templateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the operation-specific EventArgs from the generic completion data. The whole
        ''' Results array is handed on unchanged, along with Error, Cancelled and UserState.
        ''' </summary>
        Private Sub Onfensavo_jh_ws_templateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_jh_ws_templateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_jh_ws_templateCompleted(Me, New fensavo_jh_ws_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal wrapped binding as the other operations; only the action and the
        ''' element name differ. Changing either here without the matching service side makes the
        ''' request stop matching what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_connectiontype_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_erp_connectiontype_machines(ByVal company_id As String, ByVal company_key As String, ByVal connection_type As String, ByVal bolReturn_all As Boolean) As System.Data.DataSet
            ' bolReturn_all is boxed into the array and serialized as an XML boolean, so True is
            ' sent as the text true. The order company_id, company_key, connection_type,
            ' bolReturn_all must mirror the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_erp_connectiontype_machines", New Object() {company_id, company_key, connection_type, bolReturn_all})
            ' CType to a reference type only reinterprets the element. A Nothing element yields
            ' Nothing rather than an error, so callers should check the DataSet before using it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the same four request values plus callback and asyncState. asyncState is returned
        ''' unchanged as AsyncState on the IAsyncResult, and the callback can read it there.
        ''' </summary>
        Public Function Beginfensavo_get_erp_connectiontype_machines(ByVal company_id As String, ByVal company_key As String, ByVal connection_type As String, ByVal bolReturn_all As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_erp_connectiontype_machines", New Object() {company_id, company_key, connection_type, bolReturn_all}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_erp_connectiontype_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Takes the IAsyncResult from the matching Begin method. results(0) is then the
            ' DataSet, exactly as in the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the five-argument overload with Nothing as userState, so the request logic
        ''' stays in one overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_erp_connectiontype_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal connection_type As String, ByVal bolReturn_all As Boolean)
            Me.fensavo_get_erp_connectiontype_machinesAsync(company_id, company_key, connection_type, bolReturn_all, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_erp_connectiontype_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal connection_type As String, ByVal bolReturn_all As Boolean, ByVal userState As Object)
            ' Checking for Nothing before assigning binds the delegate only once per proxy
            ' instance, however many asynchronous calls are started.
            If (Me.fensavo_get_erp_connectiontype_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_erp_connectiontype_machinesOperationCompleted = AddressOf Me.Onfensavo_get_erp_connectiontype_machinesOperationCompleted
            End If
            ' Returns as soon as the request is queued. The DataSet arrives only through the
            ' completion handler and the Completed event, never as a return value.
            Me.InvokeAsync("fensavo_get_erp_connectiontype_machines", New Object() {company_id, company_key, connection_type, bolReturn_all}, Me.fensavo_get_erp_connectiontype_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes invokeArgs.UserState through so a subscriber can match this completion to the
        ''' call that supplied that state object.
        ''' </summary>
        Private Sub Onfensavo_get_erp_connectiontype_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_erp_connectiontype_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_erp_connectiontype_machinesCompleted(Me, New fensavo_get_erp_connectiontype_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_Pyramid_connectiontype7", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_Pyramid_connectiontype7(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String) As System.Data.DataSet
            ' erp_resource is sent as a plain string. The client checks nothing about its content
            ' before sending, so any validation happens on the service.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_Pyramid_connectiontype7", New Object() {company_id, company_key, erp_resource})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Callers that use this Begin method must still call the matching End method to observe
        ''' errors, because faults are rethrown only there.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_Pyramid_connectiontype7(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_orders_Pyramid_connectiontype7", New Object() {company_id, company_key, erp_resource}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_planned_orders_Pyramid_connectiontype7(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index-0 rule as the blocking form applies. EndInvoke has already unpacked
            ' the reply into the array in the same layout.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_planned_orders_Pyramid_connectiontype7Async(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String)
            Me.fensavo_get_planned_orders_Pyramid_connectiontype7Async(company_id, company_key, erp_resource, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_planned_orders_Pyramid_connectiontype7Async(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal userState As Object)
            If (Me.fensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted
            End If
            ' The cached delegate is the completion argument here, so every asynchronous call of
            ' this operation finishes through the handler below, whatever userState was supplied.
            Me.InvokeAsync("fensavo_get_planned_orders_Pyramid_connectiontype7", New Object() {company_id, company_key, erp_resource}, Me.fensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When the event has no subscriber, the completion, including any Error, is dropped at
        ''' this point.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_Pyramid_connectiontype7CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_Pyramid_connectiontype7Completed(Me, New fensavo_get_planned_orders_Pyramid_connectiontype7CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the operations around it, this one takes neither company_id nor company_key; it
        ''' sends sconnection and dbg under the same binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/export_pyramid_base_tables", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function export_pyramid_base_tables(ByVal sconnection As String, ByVal dbg As Boolean) As Boolean
            ' The array holds sconnection and then dbg. The typed signature stops callers from
            ' swapping them, but the Object array accepts either order, so a swap inside this line
            ' would compile and only fail when the request is serialized.
            Dim results() As Object = Me.Invoke("export_pyramid_base_tables", New Object() {sconnection, dbg})
            ' CType from Object to Boolean goes through VB's ToBoolean conversion. A Nothing
            ' element therefore reads as False, which cannot be told apart from a real False
            ' reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginexport_pyramid_base_tables(ByVal sconnection As String, ByVal dbg As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("export_pyramid_base_tables", New Object() {sconnection, dbg}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the Begin call before the cast below. Reaching the Return
        ''' means the service answered without a fault.
        ''' </summary>
        Public Function Endexport_pyramid_base_tables(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState and forwards to the three-argument overload.
        ''' </summary>
        Public Overloads Sub export_pyramid_base_tablesAsync(ByVal sconnection As String, ByVal dbg As Boolean)
            Me.export_pyramid_base_tablesAsync(sconnection, dbg, Nothing)
        End Sub
        
        Public Overloads Sub export_pyramid_base_tablesAsync(ByVal sconnection As String, ByVal dbg As Boolean, ByVal userState As Object)
            If (Me.export_pyramid_base_tablesOperationCompleted Is Nothing) Then
                Me.export_pyramid_base_tablesOperationCompleted = AddressOf Me.Onexport_pyramid_base_tablesOperationCompleted
            End If
            ' sconnection and dbg are copied into the array when this line runs. Reassigning the
            ' caller's variables after the call starts does not change the request.
            Me.InvokeAsync("export_pyramid_base_tables", New Object() {sconnection, dbg}, Me.export_pyramid_base_tablesOperationCompleted, userState)
        End Sub
        
        Private Sub Onexport_pyramid_base_tablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.export_pyramid_base_tablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean from the EventArgs built from invokeArgs.Results.
                ' When Error is set, that value should not be used.
                RaiseEvent export_pyramid_base_tablesCompleted(Me, New export_pyramid_base_tablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF240_alternatives", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF240_alternatives(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The three arguments are company_id, company_key and machine_id, all Strings. A
            ' transposed order would still compile and would send the values under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("fensavo_get_SF240_alternatives", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_SF240_alternatives(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request values come first, then callback and asyncState. BeginInvoke separates
            ' them by position, not by type.
            Return Me.BeginInvoke("fensavo_get_SF240_alternatives", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_SF240_alternatives(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Must be given the IAsyncResult returned by the matching Begin method on this proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState, so a completion from this overload cannot be matched by
        ''' state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF240_alternativesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_SF240_alternativesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF240_alternativesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazily binds the completion handler for this operation only. Each operation has its
            ' own delegate field and its own handler.
            If (Me.fensavo_get_SF240_alternativesOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF240_alternativesOperationCompleted = AddressOf Me.Onfensavo_get_SF240_alternativesOperationCompleted
            End If
            ' Completion is posted through the SynchronizationContext captured here, as with the
            ' other Async overloads.
            Me.InvokeAsync("fensavo_get_SF240_alternatives", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_SF240_alternativesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF240_alternativesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF240_alternativesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when someone has subscribed. Otherwise the result of this
                ' asynchronous call is discarded.
                RaiseEvent fensavo_get_SF240_alternativesCompleted(Me, New fensavo_get_SF240_alternativesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String: the reply element is read as text and cast. What that text means is
        ''' set by the service, not by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_sf240_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_sf240_record(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal warehouse_location As String) As String
            ' warehouse_location is the fourth element, after machine_id. The array order must
            ' match the declared parameters because the serializer maps by position.
            Dim results() As Object = Me.Invoke("fensavo_create_sf240_record", New Object() {company_id, company_key, machine_id, warehouse_location})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_create_sf240_record(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal warehouse_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values as the blocking call, followed by callback and asyncState.
            Return Me.BeginInvoke("fensavo_create_sf240_record", New Object() {company_id, company_key, machine_id, warehouse_location}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_sf240_record(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing reply element stays Nothing after this cast, so callers comparing the
            ' String should allow for it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_create_sf240_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal warehouse_location As String)
            ' Forwards all four request values and Nothing as userState.
            Me.fensavo_create_sf240_recordAsync(company_id, company_key, machine_id, warehouse_location, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_sf240_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal warehouse_location As String, ByVal userState As Object)
            If (Me.fensavo_create_sf240_recordOperationCompleted Is Nothing) Then
                Me.fensavo_create_sf240_recordOperationCompleted = AddressOf Me.Onfensavo_create_sf240_recordOperationCompleted
            End If
            ' Queues the request and returns immediately. The String result is delivered only
            ' through the Completed event.
            Me.InvokeAsync("fensavo_create_sf240_record", New Object() {company_id, company_key, machine_id, warehouse_location}, Me.fensavo_create_sf240_recordOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_sf240_recordOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_sf240_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result reaches subscribers inside the Results array wrapped by the
                ' typed EventArgs.
                RaiseEvent fensavo_create_sf240_recordCompleted(Me, New fensavo_create_sf240_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_change_tool_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_change_tool_id(ByVal company_id As String, ByVal company_key As String, ByVal old_tool_id As String, ByVal new_tool_id As String, ByVal new_tool_description As String, ByVal user As String, ByVal lang As String) As String
            ' Seven Strings in fixed order. Because every parameter is a String, putting
            ' new_tool_id before old_tool_id would compile and quietly send the two ids under each
            ' other's element names.
            Dim results() As Object = Me.Invoke("fensavo_change_tool_id", New Object() {company_id, company_key, old_tool_id, new_tool_id, new_tool_description, user, lang})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_change_tool_id(ByVal company_id As String, ByVal company_key As String, ByVal old_tool_id As String, ByVal new_tool_id As String, ByVal new_tool_description As String, ByVal user As String, ByVal lang As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries the same seven values plus callback and asyncState, nine arguments in all.
            ' The array excludes the last two.
            Return Me.BeginInvoke("fensavo_change_tool_id", New Object() {company_id, company_key, old_tool_id, new_tool_id, new_tool_description, user, lang}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_change_tool_id(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows failures of the Begin call, so a rejected change surfaces here rather than
            ' as an empty String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_change_tool_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_tool_id As String, ByVal new_tool_id As String, ByVal new_tool_description As String, ByVal user As String, ByVal lang As String)
            ' Forwards all seven values plus Nothing as userState to the eight-argument overload.
            Me.fensavo_change_tool_idAsync(company_id, company_key, old_tool_id, new_tool_id, new_tool_description, user, lang, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_change_tool_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_tool_id As String, ByVal new_tool_id As String, ByVal new_tool_description As String, ByVal user As String, ByVal lang As String, ByVal userState As Object)
            ' Binds the completion handler on first use; later calls reuse the same delegate.
            If (Me.fensavo_change_tool_idOperationCompleted Is Nothing) Then
                Me.fensavo_change_tool_idOperationCompleted = AddressOf Me.Onfensavo_change_tool_idOperationCompleted
            End If
            ' The seven values are captured in the array now, so the request content is fixed when
            ' this line runs.
            Me.InvokeAsync("fensavo_change_tool_id", New Object() {company_id, company_key, old_tool_id, new_tool_id, new_tool_description, user, lang}, Me.fensavo_change_tool_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_change_tool_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_change_tool_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed along rather than thrown, so subscribers have to inspect it to
                ' learn whether the change took place.
                RaiseEvent fensavo_change_tool_idCompleted(Me, New fensavo_change_tool_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF242_tool_ID", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF242_tool_ID(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As System.Data.DataSet
            ' strPart_no is the only value sent besides the company pair, as the third element.
            Dim results() As Object = Me.Invoke("fensavo_get_SF242_tool_ID", New Object() {company_id, company_key, strPart_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_SF242_tool_ID(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three request values, then callback and asyncState.
            Return Me.BeginInvoke("fensavo_get_SF242_tool_ID", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_SF242_tool_ID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_SF242_tool_IDAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
            ' Supplies Nothing as userState.
            Me.fensavo_get_SF242_tool_IDAsync(company_id, company_key, strPart_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF242_tool_IDAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
            If (Me.fensavo_get_SF242_tool_IDOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF242_tool_IDOperationCompleted = AddressOf Me.Onfensavo_get_SF242_tool_IDOperationCompleted
            End If
            ' Completion flows to the handler bound just above, through the captured
            ' SynchronizationContext.
            Me.InvokeAsync("fensavo_get_SF242_tool_ID", New Object() {company_id, company_key, strPart_no}, Me.fensavo_get_SF242_tool_IDOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF242_tool_IDOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF242_tool_IDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event only when it has at least one subscriber.
                RaiseEvent fensavo_get_SF242_tool_IDCompleted(Me, New fensavo_get_SF242_tool_IDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_initiate_monitor_tool_relations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_initiate_monitor_tool_relations(ByVal company_id As String, ByVal company_key As String) As String
            ' Sends only the company pair. The result comes back as a String taken from index 0.
            Dim results() As Object = Me.Invoke("fensavo_initiate_monitor_tool_relations", New Object() {company_id, company_key})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_initiate_monitor_tool_relations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same two values, then callback and asyncState.
            Return Me.BeginInvoke("fensavo_initiate_monitor_tool_relations", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_initiate_monitor_tool_relations(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault from the started call is thrown here before the String is returned.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_initiate_monitor_tool_relationsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Supplies Nothing as userState and forwards to the three-argument overload.
            Me.fensavo_initiate_monitor_tool_relationsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_initiate_monitor_tool_relationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_initiate_monitor_tool_relationsOperationCompleted Is Nothing) Then
                Me.fensavo_initiate_monitor_tool_relationsOperationCompleted = AddressOf Me.Onfensavo_initiate_monitor_tool_relationsOperationCompleted
            End If
            ' Returns at once; the String result reaches callers only through the Completed event.
            Me.InvokeAsync("fensavo_initiate_monitor_tool_relations", New Object() {company_id, company_key}, Me.fensavo_initiate_monitor_tool_relationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_initiate_monitor_tool_relationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_initiate_monitor_tool_relationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed EventArgs from the generic completion data and raises it to
                ' subscribers.
                RaiseEvent fensavo_initiate_monitor_tool_relationsCompleted(Me, New fensavo_initiate_monitor_tool_relationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_missing_Monitor_tools", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_missing_Monitor_tools(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Sends only the company pair and reads a Boolean from index 0.
            Dim results() As Object = Me.Invoke("fensavo_create_missing_Monitor_tools", New Object() {company_id, company_key})
            ' As with the other Boolean operation, ToBoolean turns a Nothing element into False,
            ' so a missing result looks like a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_missing_Monitor_tools(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two values, then callback and asyncState; the returned IAsyncResult must go to
            ' the matching End method.
            Return Me.BeginInvoke("fensavo_create_missing_Monitor_tools", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_missing_Monitor_tools(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows failures first, so reaching this cast means the service replied
            ' without a fault.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_missing_Monitor_toolsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Supplies Nothing as userState.
            Me.fensavo_create_missing_Monitor_toolsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_missing_Monitor_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_create_missing_Monitor_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_create_missing_Monitor_toolsOperationCompleted = AddressOf Me.Onfensavo_create_missing_Monitor_toolsOperationCompleted
            End If
            ' Queues the call; the Boolean arrives only in the Completed event.
            Me.InvokeAsync("fensavo_create_missing_Monitor_tools", New Object() {company_id, company_key}, Me.fensavo_create_missing_Monitor_toolsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_missing_Monitor_toolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_missing_Monitor_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Skipped entirely when no handler is attached, so the Boolean outcome is lost in
                ' that case.
                RaiseEvent fensavo_create_missing_Monitor_toolsCompleted(Me, New fensavo_create_missing_Monitor_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_graphical_history_data_for_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_graphical_history_data_for_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_string As String, ByVal strStart_time As String, ByVal strEnd_time As String) As System.Data.DataSet
            ' machine_string, strStart_time and strEnd_time are sent as text with no parsing or
            ' ordering check on the client. Their format, and whether the start comes before the
            ' end, are left to the service.
            Dim results() As Object = Me.Invoke("fensavo_get_graphical_history_data_for_machines", New Object() {company_id, company_key, machine_string, strStart_time, strEnd_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_graphical_history_data_for_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_string As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five request values, then callback and asyncState, seven arguments in all.
            Return Me.BeginInvoke("fensavo_get_graphical_history_data_for_machines", New Object() {company_id, company_key, machine_string, strStart_time, strEnd_time}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_graphical_history_data_for_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Call this with the IAsyncResult from the matching Begin method; results(0) then
            ' holds the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_graphical_history_data_for_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_string As String, ByVal strStart_time As String, ByVal strEnd_time As String)
            ' Supplies Nothing as userState and forwards the five request values to the overload
            ' that also takes userState.
            Me.fensavo_get_graphical_history_data_for_machinesAsync(company_id, company_key, machine_string, strStart_time, strEnd_time, Nothing)
        End Sub
        
    End Class
    
End Namespace
