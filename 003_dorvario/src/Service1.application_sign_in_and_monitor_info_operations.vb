' Builds a client for a set of remote SOAP operations, each offered as a blocking call, a
' Begin/End pair and an event-based call, on top of the SoapHttpClientProtocol base class. Every
' path packs the arguments into an object array in declared order and passes it with the operation
' name to Invoke, BeginInvoke or InvokeAsync. The base class uses the name to find the method's
' SoapDocumentMethod attribute, which supplies the SOAP action, the namespaces and the wrapped
' literal encoding. Element 0 of the reply array is then cast to DataSet, Boolean or Integer.
' Event-based calls cache a completion delegate per operation, and that handler raises the
' matching Completed event only when someone has subscribed.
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
        ''' The base class writes the SOAP action and both namespaces in this attribute into the
        ''' request, so they must match the service description exactly. With literal use and
        ''' wrapped style, each argument becomes a child element named after its parameter, inside
        ''' one element named after the operation. Renaming a parameter therefore changes the XML
        ''' the server receives, even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_history_scrap_pivot_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_history_scrap_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String) As System.Data.DataSet
            ' Invoke finds this method's attribute by the name string, so the string must stay
            ' identical to the method name. The array must list all eighteen arguments in
            ' declaration order. The from/to pairs and both date strings are sent as given;
            ' nothing checks that a from value sorts before its to value or that the dates parse.
            Dim results() As Object = Me.Invoke("fensavo_report_history_scrap_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, tool_from, tool_to, strPart_from, strPart_to, start_date, stop_date, zone_from, zone_to})
            ' Element 0 of the result array is the operation's return value. Faults and transport
            ' errors are thrown by Invoke before this line runs. A nil reply converts to Nothing
            ' here, so callers must allow for a missing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback gets the
        ''' IAsyncResult when the reply or an error arrives, and asyncState comes back through its
        ''' AsyncState property. The result can only be read by passing that IAsyncResult to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_report_history_scrap_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_history_scrap_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, tool_from, tool_to, strPart_from, strPart_to, start_date, stop_date, zone_from, zone_to}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_history_scrap_pivot_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' error the request hit. Errors from a Begin call therefore surface at this call, not
            ' when Begin returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no user state. Every call started this way completes
        ''' with UserState Nothing, so a handler cannot tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_history_scrap_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String)
            Me.fensavo_report_history_scrap_pivot_graphAsync(company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, tool_from, tool_to, strPart_from, strPart_to, start_date, stop_date, zone_from, zone_to, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_history_scrap_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal userState As Object)
            ' The completion delegate is created on the first event-based call and kept in its
            ' field. Later calls reuse that instance instead of allocating a new one each time.
            If (Me.fensavo_report_history_scrap_pivot_graphOperationCompleted Is Nothing) Then
                Me.fensavo_report_history_scrap_pivot_graphOperationCompleted = AddressOf Me.Onfensavo_report_history_scrap_pivot_graphOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the call finishes, the base class invokes the
            ' cached delegate with an InvokeCompletedEventArgs, routed through the asynchronous
            ' operation captured at this point. In a UI application the completion therefore
            ' normally runs on the thread that started the call.
            Me.InvokeAsync("fensavo_report_history_scrap_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, tool_from, tool_to, strPart_from, strPart_to, start_date, stop_date, zone_from, zone_to}, Me.fensavo_report_history_scrap_pivot_graphOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_history_scrap_pivot_graphOperationCompleted(ByVal arg As Object)
            ' This test reads the hidden backing field that Visual Basic creates for the Completed
            ' event, which is Nothing while no handler is attached. Skipping the work then avoids
            ' building event arguments that nobody would read.
            If (Not (Me.fensavo_report_history_scrap_pivot_graphCompletedEvent) Is Nothing) Then
                ' The delegate signature delivers its argument as Object, so it is cast back to
                ' the InvokeCompletedEventArgs the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific argument type. A failed or cancelled call reports that state
                ' here instead of throwing, so handlers should check Error and Cancelled before
                ' using the result.
                RaiseEvent fensavo_report_history_scrap_pivot_graphCompleted(Me, New fensavo_report_history_scrap_pivot_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document, literal and wrapped binding as the other operations in this class; the
        ''' last segment of the SOAP action is the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_delivery_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_delivery_info(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String) As System.Data.DataSet
            ' Three strings are sent in the order company_id, company_key, order_no. An empty or
            ' Nothing order_no passes through unchanged, because the proxy applies no check of its
            ' own.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_delivery_info", New Object() {company_id, company_key, order_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_monitor_delivery_info(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same three arguments, plus the callback and state that
            ' are handed back through the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_monitor_delivery_info", New Object() {company_id, company_key, order_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_monitor_delivery_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until completion if needed and rethrows the call's error. Otherwise the first
            ' result element is the DataSet, or Nothing if the reply carried none.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_monitor_delivery_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String)
            ' Forwards with userState Nothing, so every completion from calls made through this
            ' overload carries the same empty state.
            Me.fensavo_get_monitor_delivery_infoAsync(company_id, company_key, order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_monitor_delivery_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal userState As Object)
            ' The delegate is cached on first use, as for the other operations. One delegate
            ' serves every concurrent call, and userState is what keeps those calls apart.
            If (Me.fensavo_get_monitor_delivery_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_delivery_infoOperationCompleted = AddressOf Me.Onfensavo_get_monitor_delivery_infoOperationCompleted
            End If
            ' The argument array must keep the same order as the synchronous call, because values
            ' are bound to wire elements by position. A reordering would send values under the
            ' wrong element names.
            Me.InvokeAsync("fensavo_get_monitor_delivery_info", New Object() {company_id, company_key, order_no}, Me.fensavo_get_monitor_delivery_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_monitor_delivery_infoOperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless a handler is attached.
            If (Not (Me.fensavo_get_monitor_delivery_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this proxy as sender; the typed arguments wrap the raw results array
                ' together with the error and cancellation state.
                RaiseEvent fensavo_get_monitor_delivery_infoCompleted(Me, New fensavo_get_monitor_delivery_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation that takes three strings and one Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_customer_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_customer_info(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal address_typ As Integer) As System.Data.DataSet
            ' address_typ is boxed into the Object array and serialized as an integer element. As
            ' a value type it is always sent, and since nothing checks its range, any Integer,
            ' including 0 or a negative value, reaches the server.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_customer_info", New Object() {company_id, company_key, kund_kod, address_typ})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_monitor_customer_info(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal address_typ As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four arguments as the blocking call, plus the callback and state that are
            ' passed through to the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_monitor_customer_info", New Object() {company_id, company_key, kund_kod, address_typ}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_monitor_customer_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and returns the result of the matching Begin call, rethrowing any error it
            ' hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_monitor_customer_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal address_typ As Integer)
            ' Forwards with no user state.
            Me.fensavo_get_monitor_customer_infoAsync(company_id, company_key, kund_kod, address_typ, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_monitor_customer_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal address_typ As Integer, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation.
            If (Me.fensavo_get_monitor_customer_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_customer_infoOperationCompleted = AddressOf Me.Onfensavo_get_monitor_customer_infoOperationCompleted
            End If
            ' Starts the call; the outcome reaches subscribers only through the Completed event
            ' raised by the handler below.
            Me.InvokeAsync("fensavo_get_monitor_customer_info", New Object() {company_id, company_key, kund_kod, address_typ}, Me.fensavo_get_monitor_customer_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_monitor_customer_infoOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is discarded after it arrives.
            If (Not (Me.fensavo_get_monitor_customer_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the DataSet inside the typed arguments, alongside Error and
                ' Cancelled.
                RaiseEvent fensavo_get_monitor_customer_infoCompleted(Me, New fensavo_get_monitor_customer_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation whose reply is a single Boolean rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_application_sign_in", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_application_sign_in(ByVal company_id As String, ByVal company_key As String, ByVal strData As String) As Boolean
            ' strData is sent as one string element. XML serialization escapes special characters
            ' in it, but the proxy adds no other encoding or structure.
            Dim results() As Object = Me.Invoke("fensavo_application_sign_in", New Object() {company_id, company_key, strData})
            ' The boxed Boolean is unboxed here. A False result can only come from the server's
            ' reply, because Invoke throws on faults and connection failures instead of turning
            ' them into False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_application_sign_in(ByVal company_id As String, ByVal company_key As String, ByVal strData As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request in the background; the Boolean outcome can only be read through
            ' the End method.
            Return Me.BeginInvoke("fensavo_application_sign_in", New Object() {company_id, company_key, strData}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_application_sign_in(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure, so, as with the blocking call, a transport error
            ' never shows up as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_application_sign_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal strData As String)
            ' The user state defaults to Nothing.
            Me.fensavo_application_sign_inAsync(company_id, company_key, strData, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_application_sign_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal strData As String, ByVal userState As Object)
            ' The delegate is cached on first use and reused for every later call.
            If (Me.fensavo_application_sign_inOperationCompleted Is Nothing) Then
                Me.fensavo_application_sign_inOperationCompleted = AddressOf Me.Onfensavo_application_sign_inOperationCompleted
            End If
            ' Same argument order as the blocking call; the Boolean arrives only through the
            ' Completed event.
            Me.InvokeAsync("fensavo_application_sign_in", New Object() {company_id, company_key, strData}, Me.fensavo_application_sign_inOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_application_sign_inOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is dropped.
            If (Not (Me.fensavo_application_sign_inCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers find the Boolean inside the typed arguments and must check Error and
                ' Cancelled first, since a failed call reports its exception there instead of
                ' throwing.
                RaiseEvent fensavo_application_sign_inCompleted(Me, New fensavo_application_sign_inCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for a second Boolean-returning operation, this one with four string arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_version_upgrade", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_version_upgrade(ByVal company_id As String, ByVal company_key As String, ByVal strMac_address As String, ByVal strApplication As String) As Boolean
            ' strMac_address and strApplication are sent as given, after company_id and
            ' company_key; the proxy neither formats nor validates them.
            Dim results() As Object = Me.Invoke("fensavo_check_version_upgrade", New Object() {company_id, company_key, strMac_address, strApplication})
            ' Unboxes the reply; as with the other Boolean operation, failures throw rather than
            ' returning False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_version_upgrade(ByVal company_id As String, ByVal company_key As String, ByVal strMac_address As String, ByVal strApplication As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start with the same four strings in the same order.
            Return Me.BeginInvoke("fensavo_check_version_upgrade", New Object() {company_id, company_key, strMac_address, strApplication}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_version_upgrade(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any error from the request; otherwise unboxes the Boolean reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_version_upgradeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMac_address As String, ByVal strApplication As String)
            ' Forwards with userState Nothing.
            Me.fensavo_check_version_upgradeAsync(company_id, company_key, strMac_address, strApplication, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_version_upgradeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMac_address As String, ByVal strApplication As String, ByVal userState As Object)
            ' Caches the completion delegate on the first event-based call.
            If (Me.fensavo_check_version_upgradeOperationCompleted Is Nothing) Then
                Me.fensavo_check_version_upgradeOperationCompleted = AddressOf Me.Onfensavo_check_version_upgradeOperationCompleted
            End If
            ' The argument order must match the blocking call above.
            Me.InvokeAsync("fensavo_check_version_upgrade", New Object() {company_id, company_key, strMac_address, strApplication}, Me.fensavo_check_version_upgradeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_version_upgradeOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler is attached.
            If (Not (Me.fensavo_check_version_upgradeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the Boolean along with the error and cancellation
                ' state.
                RaiseEvent fensavo_check_version_upgradeCompleted(Me, New fensavo_check_version_upgradeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the only operation in this class whose request carries nothing besides
        ''' company_id and company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_system_update_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_system_update_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The argument array holds just those two strings, so nothing else the client sends
            ' can affect the reply.
            Dim results() As Object = Me.Invoke("fensavo_get_object_system_update_list", New Object() {company_id, company_key})
            ' A nil reply becomes Nothing; faults have already been thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_system_update_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start with the same two arguments.
            Return Me.BeginInvoke("fensavo_get_object_system_update_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_system_update_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any request error before casting the first result element.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_system_update_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with no user state.
            Me.fensavo_get_object_system_update_listAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_system_update_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.fensavo_get_object_system_update_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_system_update_listOperationCompleted = AddressOf Me.Onfensavo_get_object_system_update_listOperationCompleted
            End If
            ' Starts the event-based call; the result arrives through the Completed event.
            Me.InvokeAsync("fensavo_get_object_system_update_list", New Object() {company_id, company_key}, Me.fensavo_get_object_system_update_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_system_update_listOperationCompleted(ByVal arg As Object)
            ' Nothing is built when no handler is subscribed.
            If (Not (Me.fensavo_get_object_system_update_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this proxy; the typed arguments wrap the raw results.
                RaiseEvent fensavo_get_object_system_update_listCompleted(Me, New fensavo_get_object_system_update_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action here is built by joining two string literals at compile time. The joined
        ''' text, not either piece alone, must end with the full operation name used in Invoke
        ''' below, so editing either half changes the action that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_work_order_info_from_work_order_n" & _ 
            "o", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_work_order_info_from_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As System.Data.DataSet
            ' The name string must match this method's name exactly for Invoke to find the
            ' attribute above.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_work_order_info_from_work_order_no", New Object() {company_id, company_key, work_order_no})
            ' A nil reply converts to Nothing rather than failing the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_monitor_work_order_info_from_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start; the name string must be the same one the blocking call uses.
            Return Me.BeginInvoke("fensavo_get_monitor_work_order_info_from_work_order_no", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_monitor_work_order_info_from_work_order_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request, then returns the DataSet or Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_monitor_work_order_info_from_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_monitor_work_order_info_from_work_order_noAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_monitor_work_order_info_from_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation.
            If (Me.fensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted = AddressOf Me.Onfensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted
            End If
            ' Same argument order as the blocking call above.
            Me.InvokeAsync("fensavo_get_monitor_work_order_info_from_work_order_no", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.fensavo_get_monitor_work_order_info_from_work_order_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet with Error and Cancelled alongside it.
                RaiseEvent fensavo_get_monitor_work_order_info_from_work_order_noCompleted(Me, New fensavo_get_monitor_work_order_info_from_work_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation that takes an Integer array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_opc_process_values_16_1_17", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_opc_process_values_16_1_17(ByVal company_id As String, ByVal company_key As String, ByVal record_numbers() As Integer) As System.Data.DataSet
            ' record_numbers goes into the Object array as a single element, so it is serialized
            ' as one list rather than spread over separate arguments. Entries are sent in the
            ' order given, the proxy neither sorts them nor removes duplicates, and a zero-length
            ' array goes out as an empty list.
            Dim results() As Object = Me.Invoke("fensavo_get_opc_process_values_16_1_17", New Object() {company_id, company_key, record_numbers})
            ' Faults throw from Invoke; a nil reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_opc_process_values_16_1_17(ByVal company_id As String, ByVal company_key As String, ByVal record_numbers() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single array element on the callback-based path.
            Return Me.BeginInvoke("fensavo_get_opc_process_values_16_1_17", New Object() {company_id, company_key, record_numbers}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_opc_process_values_16_1_17(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows the request's error, then casts the first element.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_opc_process_values_16_1_17Async(ByVal company_id As String, ByVal company_key As String, ByVal record_numbers() As Integer)
            ' Forwards with userState Nothing.
            Me.fensavo_get_opc_process_values_16_1_17Async(company_id, company_key, record_numbers, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_opc_process_values_16_1_17Async(ByVal company_id As String, ByVal company_key As String, ByVal record_numbers() As Integer, ByVal userState As Object)
            ' Caches the delegate on the first event-based call.
            If (Me.fensavo_get_opc_process_values_16_1_17OperationCompleted Is Nothing) Then
                Me.fensavo_get_opc_process_values_16_1_17OperationCompleted = AddressOf Me.Onfensavo_get_opc_process_values_16_1_17OperationCompleted
            End If
            ' The array again travels as one element of the argument list.
            Me.InvokeAsync("fensavo_get_opc_process_values_16_1_17", New Object() {company_id, company_key, record_numbers}, Me.fensavo_get_opc_process_values_16_1_17OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_opc_process_values_16_1_17OperationCompleted(ByVal arg As Object)
            ' Event arguments are built only for subscribers.
            If (Not (Me.fensavo_get_opc_process_values_16_1_17CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the raw results along with the error and cancellation
                ' state.
                RaiseEvent fensavo_get_opc_process_values_16_1_17Completed(Me, New fensavo_get_opc_process_values_16_1_17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation whose reply is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF158_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF158_value(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal strStart_datetime As String, ByVal strUsername As String) As Integer
            ' strStart_datetime is a plain string, so whatever format the caller uses is exactly
            ' what the server receives; the proxy never parses it or converts it as a date.
            Dim results() As Object = Me.Invoke("fensavo_get_SF158_value", New Object() {company_id, company_key, strEmployee, strStart_datetime, strUsername})
            ' The boxed Integer is unboxed here. Faults throw before this line, so any value
            ' returned, including 0, came from the server's reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_get_SF158_value(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal strStart_datetime As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start with the same five strings in the same order.
            Return Me.BeginInvoke("fensavo_get_SF158_value", New Object() {company_id, company_key, strEmployee, strStart_datetime, strUsername}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_SF158_value(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows any request error; otherwise unboxes the Integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_SF158_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal strStart_datetime As String, ByVal strUsername As String)
            ' Forwards with no user state.
            Me.fensavo_get_SF158_valueAsync(company_id, company_key, strEmployee, strStart_datetime, strUsername, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF158_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal strStart_datetime As String, ByVal strUsername As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.fensavo_get_SF158_valueOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF158_valueOperationCompleted = AddressOf Me.Onfensavo_get_SF158_valueOperationCompleted
            End If
            ' The Integer result reaches callers only through the Completed event.
            Me.InvokeAsync("fensavo_get_SF158_value", New Object() {company_id, company_key, strEmployee, strStart_datetime, strUsername}, Me.fensavo_get_SF158_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF158_valueOperationCompleted(ByVal arg As Object)
            ' Skips building arguments when there are no subscribers.
            If (Not (Me.fensavo_get_SF158_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before trusting the Integer.
                RaiseEvent fensavo_get_SF158_valueCompleted(Me, New fensavo_get_SF158_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation that takes one work order number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_latest_batch_no_for_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_latest_batch_no_for_work_order(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As System.Data.DataSet
            ' work_order_no is sent as given, with no trimming or validation.
            Dim results() As Object = Me.Invoke("fensavo_get_latest_batch_no_for_work_order", New Object() {company_id, company_key, work_order_no})
            ' A nil reply converts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_latest_batch_no_for_work_order(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start with the same three strings.
            Return Me.BeginInvoke("fensavo_get_latest_batch_no_for_work_order", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_latest_batch_no_for_work_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the request, then casts the result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_latest_batch_no_for_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_latest_batch_no_for_work_orderAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_latest_batch_no_for_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.fensavo_get_latest_batch_no_for_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_latest_batch_no_for_work_orderOperationCompleted = AddressOf Me.Onfensavo_get_latest_batch_no_for_work_orderOperationCompleted
            End If
            ' Starts the call; the result is delivered through the Completed event.
            Me.InvokeAsync("fensavo_get_latest_batch_no_for_work_order", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_latest_batch_no_for_work_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_latest_batch_no_for_work_orderOperationCompleted(ByVal arg As Object)
            ' Nothing happens here if no handler is attached.
            If (Not (Me.fensavo_get_latest_batch_no_for_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the results, the error, the cancellation flag and the
                ' user state.
                RaiseEvent fensavo_get_latest_batch_no_for_work_orderCompleted(Me, New fensavo_get_latest_batch_no_for_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for an operation that takes a String array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_fenbenix_tests_from_work_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_fenbenix_tests_from_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal work_orders() As String) As System.Data.DataSet
            ' work_orders goes in as one element and is serialized as a list of strings in the
            ' given order; duplicates and empty strings pass through without any client-side
            ' check.
            Dim results() As Object = Me.Invoke("fensavo_get_fenbenix_tests_from_work_orders", New Object() {company_id, company_key, work_orders})
            ' As with the other DataSet operations, faults throw from Invoke and a nil reply comes
            ' back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
