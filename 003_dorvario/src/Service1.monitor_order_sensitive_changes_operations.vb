' Wraps a set of remote web-service operations as typed methods on a SoapHttpClientProtocol
' subclass, so callers get DataSet, String or Boolean results instead of raw SOAP. Most operations
' come as a group of members: a blocking method that calls Invoke and casts the first result
' element, a Begin/End pair over BeginInvoke and EndInvoke, and two XxxAsync overloads that hand
' InvokeAsync a lazily created delegate. That delegate points at a private On...Completed handler,
' which repackages the outcome and raises the matching Completed event. The name string given to
' Invoke, BeginInvoke and InvokeAsync has to match the attributed blocking method, because the
' base class reads the SOAP metadata from that method.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs once InvokeAsync has finished an asynchronous call. The base class posts it through
        ''' the synchronization context captured when the call started, so in a UI application the
        ''' handler runs on that UI thread.
        ''' </summary>
        Private Sub Onfensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted(ByVal arg As Object)
            ' The hidden ...Event field is the delegate behind the Completed event. When it is
            ' Nothing, no handler is attached, so the event-args object is never built.
            If (Not (Me.fensavo_server_admin_Monitor_RunThisSQL_dsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs here. The Object parameter
                ' is only the shape SendOrPostCallback requires, so this cast does not fail on
                ' that path.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A server fault
                ' or transport failure therefore reaches subscribers through Error rather than
                ' being thrown on this thread.
                RaiseEvent fensavo_server_admin_Monitor_RunThisSQL_dsCompleted(Me, New fensavo_server_admin_Monitor_RunThisSQL_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Wrapped style puts the parameters
        ''' inside one element named after the operation in RequestNamespace, and Literal means the
        ''' body follows the schema without SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_monitor(ByVal company_id As String, ByVal strMachineSelection As String) As System.Data.DataSet
            ' This call blocks until the response arrives. A server fault is thrown as a
            ' SoapException and a network failure as a WebException. The array is positional, so
            ' company_id is sent as the first element and strMachineSelection as the second.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_monitor", New Object() {company_id, strMachineSelection})
            ' Element 0 holds the deserialized return value, and the out or ref values would
            ' follow it. For this DataSet result, a response with no content gives Nothing rather
            ' than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The returned IAsyncResult has to be passed to
        ''' the matching End method, and callback runs on a pool thread, not on the caller's
        ''' synchronization context.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_monitor(ByVal company_id As String, ByVal strMachineSelection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array has to list the same values in the same order as the blocking method. The
            ' request is serialized against that method's parameter list, found by the name
            ' string.
            Return Me.BeginInvoke("fensavo_get_planned_orders_monitor", New Object() {company_id, strMachineSelection}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the call is still running, then yields the result. Any fault from the server is
        ''' thrown here and not at Begin time.
        ''' </summary>
        Public Function Endfensavo_get_planned_orders_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke only accepts the IAsyncResult returned by BeginInvoke on this same proxy
            ' instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so several calls started through this overload can be
        ''' pending at once. None of them can be cancelled individually by key.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_monitorAsync(ByVal company_id As String, ByVal strMachineSelection As String)
            Me.fensavo_get_planned_orders_monitorAsync(company_id, strMachineSelection, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call for CancelAsync and comes back in the completion event. A
        ''' non-Nothing state still in use by a pending call makes InvokeAsync throw, so each
        ''' concurrent call needs its own state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_monitorAsync(ByVal company_id As String, ByVal strMachineSelection As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused, so repeated calls do
            ' not allocate a new delegate each time.
            If (Me.fensavo_get_planned_orders_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_monitorOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_monitorOperationCompleted
            End If
            ' Returns at once. The outcome arrives only through the Completed event, raised by the
            ' handler wired up above.
            Me.InvokeAsync("fensavo_get_planned_orders_monitor", New Object() {company_id, strMachineSelection}, Me.fensavo_get_planned_orders_monitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same forwarding as the other completion handlers, but it builds the planned-orders
        ''' event-args type so subscribers receive a DataSet-typed result.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_monitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_monitorCompleted(Me, New fensavo_get_planned_orders_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI and namespaces follow the same scheme as the other operations. Only the
        ''' trailing operation name changes, and the server routes on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_Monitor_RunThisSQL2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_Monitor_RunThisSQL2(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String) As String
            ' company_key travels as an ordinary element beside company_id, and strSql is sent as
            ' the third element exactly as given, without any change here. A result of "abc" comes
            ' back as element 0.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_Monitor_RunThisSQL2", New Object() {company_id, company_key, strSql})
            ' The result is a String. A nil or missing response element yields Nothing, and an
            ' empty element yields an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The three operation values come first, followed by callback and asyncState, which are
        ''' not sent to the server.
        ''' </summary>
        Public Function Beginfensavo_server_admin_Monitor_RunThisSQL2(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_Monitor_RunThisSQL2", New Object() {company_id, company_key, strSql}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 to String, the same as the blocking form. Exceptions raised by the call
        ''' come out of EndInvoke.
        ''' </summary>
        Public Function Endfensavo_server_admin_Monitor_RunThisSQL2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no state object, so this call cannot be cancelled
        ''' through CancelAsync by key.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQL2Async(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
            Me.fensavo_server_admin_Monitor_RunThisSQL2Async(company_id, company_key, strSql, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate set-up and state-uniqueness rule as the other XxxAsync
        ''' methods, with three operation values.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_Monitor_RunThisSQL2Async(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
            If (Me.fensavo_server_admin_Monitor_RunThisSQL2OperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_Monitor_RunThisSQL2OperationCompleted = AddressOf Me.Onfensavo_server_admin_Monitor_RunThisSQL2OperationCompleted
            End If
            ' Three values go out here, in the same order as the synchronous signature.
            Me.InvokeAsync("fensavo_server_admin_Monitor_RunThisSQL2", New Object() {company_id, company_key, strSql}, Me.fensavo_server_admin_Monitor_RunThisSQL2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the string-result Completed event and passes Error and Cancelled so subscribers
        ''' can tell failure and cancellation from success.
        ''' </summary>
        Private Sub Onfensavo_server_admin_Monitor_RunThisSQL2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_Monitor_RunThisSQL2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_Monitor_RunThisSQL2Completed(Me, New fensavo_server_admin_Monitor_RunThisSQL2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The server sees bolLogThis as a Boolean element. Its meaning is decided by the server,
        ''' not by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sys_admin_Get_Order_Sensitive_changes_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sys_admin_Get_Order_Sensitive_changes_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean) As System.Data.DataSet
            ' bolLogThis is serialized as the XML boolean true or false in third position, after
            ' company_id and company_key.
            Dim results() As Object = Me.Invoke("sys_admin_Get_Order_Sensitive_changes_Monitor", New Object() {company_id, company_key, bolLogThis})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Boolean goes into the object array boxed. Serialization reads its type from the
        ''' parameter list of the method named by the string.
        ''' </summary>
        Public Function Beginsys_admin_Get_Order_Sensitive_changes_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sys_admin_Get_Order_Sensitive_changes_Monitor", New Object() {company_id, company_key, bolLogThis}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same End pattern: the result is element 0, cast to DataSet.
        ''' </summary>
        Public Function Endsys_admin_Get_Order_Sensitive_changes_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Leaves the user state as Nothing, so this call is not tracked under any key for
        ''' cancellation.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean)
            Me.sys_admin_Get_Order_Sensitive_changes_MonitorAsync(company_id, company_key, bolLogThis, Nothing)
        End Sub
        
        ''' <summary>
        ''' A second pending call with the same non-Nothing userState is rejected by the base class,
        ''' so callers should use a fresh state object for each overlapping request.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal userState As Object)
            If (Me.sys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted Is Nothing) Then
                Me.sys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted = AddressOf Me.Onsys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted
            End If
            ' The delegate passed here is the one cached in the field, so every call of this
            ' operation completes through the same handler.
            Me.InvokeAsync("sys_admin_Get_Order_Sensitive_changes_Monitor", New Object() {company_id, company_key, bolLogThis}, Me.sys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the order-sensitive-changes event args from the raw InvokeCompletedEventArgs only
        ''' when a subscriber exists.
        ''' </summary>
        Private Sub Onsys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.sys_admin_Get_Order_Sensitive_changes_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sys_admin_Get_Order_Sensitive_changes_MonitorCompleted(Me, New sys_admin_Get_Order_Sensitive_changes_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals joined with &amp;, and its value must
        ''' still match exactly what the service expects, including the underscore at the join.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sys_admin_Get_Order_Sensitive_changes_From_number" & _ 
            "_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sys_admin_Get_Order_Sensitive_changes_From_number_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal intRunFrom As Integer) As System.Data.DataSet
            ' Four positional values. For example, intRunFrom = 500 is sent as the fourth element,
            ' after company_id, company_key and bolLogThis.
            Dim results() As Object = Me.Invoke("sys_admin_Get_Order_Sensitive_changes_From_number_Monitor", New Object() {company_id, company_key, bolLogThis, intRunFrom})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Integer is boxed into the array. Reordering these values would send them under the
        ''' wrong element names.
        ''' </summary>
        Public Function Beginsys_admin_Get_Order_Sensitive_changes_From_number_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal intRunFrom As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sys_admin_Get_Order_Sensitive_changes_From_number_Monitor", New Object() {company_id, company_key, bolLogThis, intRunFrom}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the four-argument call started above and returns its DataSet.
        ''' </summary>
        Public Function Endsys_admin_Get_Order_Sensitive_changes_From_number_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes no state object, so several calls through this overload can overlap.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_From_number_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal intRunFrom As Integer)
            Me.sys_admin_Get_Order_Sensitive_changes_From_number_MonitorAsync(company_id, company_key, bolLogThis, intRunFrom, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other event-based overloads, with intRunFrom carried through to the
        ''' request.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_From_number_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolLogThis As Boolean, ByVal intRunFrom As Integer, ByVal userState As Object)
            If (Me.sys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted Is Nothing) Then
                Me.sys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted = AddressOf Me.Onsys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted
            End If
            ' The name string here must stay identical to the one in the blocking method,
            ' otherwise InvokeAsync cannot find the operation metadata.
            Me.InvokeAsync("sys_admin_Get_Order_Sensitive_changes_From_number_Monitor", New Object() {company_id, company_key, bolLogThis, intRunFrom}, Me.sys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Subscribers receive the Error or result of the from-number query through this handler.
        ''' </summary>
        Private Sub Onsys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompleted(Me, New sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another action string split across lines. The two parts form a single URI at compile
        ''' time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sys_admin_Get_Order_Sensitive_changes_Source_Mo" & _ 
            "nitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sys_admin_Get_Order_Sensitive_changes_Source_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal sql_Name As String, ByVal bolLogThis As Boolean) As System.Data.DataSet
            ' The argument order here is sql_Name before bolLogThis, which differs from the
            ' neighbouring operations. Callers must keep that order, because the values are sent
            ' in this order.
            Dim results() As Object = Me.Invoke("sys_admin_Get_Order_Sensitive_changes_Source_Monitor", New Object() {company_id, company_key, sql_Name, bolLogThis})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The array mirrors the synchronous signature, with sql_Name third and bolLogThis fourth.
        ''' </summary>
        Public Function Beginsys_admin_Get_Order_Sensitive_changes_Source_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal sql_Name As String, ByVal bolLogThis As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sys_admin_Get_Order_Sensitive_changes_Source_Monitor", New Object() {company_id, company_key, sql_Name, bolLogThis}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 of the finished call as a DataSet.
        ''' </summary>
        Public Function Endsys_admin_Get_Order_Sensitive_changes_Source_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState, so this call takes part in no per-key cancellation.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_Source_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_Name As String, ByVal bolLogThis As Boolean)
            Me.sys_admin_Get_Order_Sensitive_changes_Source_MonitorAsync(company_id, company_key, sql_Name, bolLogThis, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is set up lazily, then the four values go to InvokeAsync with the caller's
        ''' state.
        ''' </summary>
        Public Overloads Sub sys_admin_Get_Order_Sensitive_changes_Source_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_Name As String, ByVal bolLogThis As Boolean, ByVal userState As Object)
            If (Me.sys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted Is Nothing) Then
                Me.sys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted = AddressOf Me.Onsys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted
            End If
            ' The values must keep the same positions as the signature above.
            Me.InvokeAsync("sys_admin_Get_Order_Sensitive_changes_Source_Monitor", New Object() {company_id, company_key, sql_Name, bolLogThis}, Me.sys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the source-monitor Completed event only when someone is listening.
        ''' </summary>
        Private Sub Onsys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompleted(Me, New sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' OrderNr is sent as a string element, so values with leading zeros such as "00123" keep
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/Get_barcode_Info_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_barcode_Info_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal OrderNr As String) As System.Data.DataSet
            ' Three values go in order: company_id, company_key, OrderNr.
            Dim results() As Object = Me.Invoke("Get_barcode_Info_Monitor", New Object() {company_id, company_key, OrderNr})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begins the barcode query without blocking, and the result is collected through
        ''' EndGet_barcode_Info_Monitor.
        ''' </summary>
        Public Function BeginGet_barcode_Info_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal OrderNr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Get_barcode_Info_Monitor", New Object() {company_id, company_key, OrderNr}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any SOAP fault from the barcode query is thrown from this call.
        ''' </summary>
        Public Function EndGet_barcode_Info_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no user state.
        ''' </summary>
        Public Overloads Sub Get_barcode_Info_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal OrderNr As String)
            Me.Get_barcode_Info_MonitorAsync(company_id, company_key, OrderNr, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState per pending call lets CancelAsync target one barcode request while
        ''' others keep running.
        ''' </summary>
        Public Overloads Sub Get_barcode_Info_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal OrderNr As String, ByVal userState As Object)
            If (Me.Get_barcode_Info_MonitorOperationCompleted Is Nothing) Then
                Me.Get_barcode_Info_MonitorOperationCompleted = AddressOf Me.OnGet_barcode_Info_MonitorOperationCompleted
            End If
            ' The delegate field is set just above, so the completion handler is never missing
            ' when this runs.
            Me.InvokeAsync("Get_barcode_Info_Monitor", New Object() {company_id, company_key, OrderNr}, Me.Get_barcode_Info_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the barcode query outcome to subscribers as typed event args.
        ''' </summary>
        Private Sub OnGet_barcode_Info_MonitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_barcode_Info_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_barcode_Info_MonitorCompleted(Me, New Get_barcode_Info_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Boolean status for a machine and returns the server's reply as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_EAN_Code_Verified_Status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_EAN_Code_Verified_Status(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal status As Boolean) As String
            ' status goes as the fourth element. For example, MachineID "M1" with status False
            ' serializes as the element values M1 and false.
            Dim results() As Object = Me.Invoke("fensavo_set_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID, status})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Callback and state come after the four operation values and are kept locally.
        ''' </summary>
        Public Function Beginfensavo_set_EAN_Code_Verified_Status(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal status As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the reply to String after waiting for completion.
        ''' </summary>
        Public Function Endfensavo_set_EAN_Code_Verified_Status(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes no state, so overlapping set-status calls are allowed.
        ''' </summary>
        Public Overloads Sub fensavo_set_EAN_Code_Verified_StatusAsync(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal status As Boolean)
            Me.fensavo_set_EAN_Code_Verified_StatusAsync(company_id, company_key, MachineID, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same non-Nothing userState uniqueness rule as the other event-based calls.
        ''' </summary>
        Public Overloads Sub fensavo_set_EAN_Code_Verified_StatusAsync(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal status As Boolean, ByVal userState As Object)
            If (Me.fensavo_set_EAN_Code_Verified_StatusOperationCompleted Is Nothing) Then
                Me.fensavo_set_EAN_Code_Verified_StatusOperationCompleted = AddressOf Me.Onfensavo_set_EAN_Code_Verified_StatusOperationCompleted
            End If
            ' The order of the four values must match the blocking method's parameters.
            Me.InvokeAsync("fensavo_set_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID, status}, Me.fensavo_set_EAN_Code_Verified_StatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the set-status Completed event with the string reply or the error.
        ''' </summary>
        Private Sub Onfensavo_set_EAN_Code_Verified_StatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_EAN_Code_Verified_StatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_EAN_Code_Verified_StatusCompleted(Me, New fensavo_set_EAN_Code_Verified_StatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads back a Boolean status for one machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_EAN_Code_Verified_Status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_EAN_Code_Verified_Status(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String) As Boolean
            ' Only three values go out here, with no status parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID})
            ' With Option Strict Off, CType on an Object that is Nothing gives False for Boolean.
            ' A missing value therefore reads as False rather than failing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the Boolean status query asynchronously.
        ''' </summary>
        Public Function Beginfensavo_get_EAN_Code_Verified_Status(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same Boolean cast as the blocking form, so Nothing in element 0 would also read as False
        ''' here.
        ''' </summary>
        Public Function Endfensavo_get_EAN_Code_Verified_Status(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes no user state, so the call cannot be cancelled by key.
        ''' </summary>
        Public Overloads Sub fensavo_get_EAN_Code_Verified_StatusAsync(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String)
            Me.fensavo_get_EAN_Code_Verified_StatusAsync(company_id, company_key, MachineID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The handler delegate is cached once, then InvokeAsync runs with the caller's state.
        ''' </summary>
        Public Overloads Sub fensavo_get_EAN_Code_Verified_StatusAsync(ByVal company_id As String, ByVal company_key As String, ByVal MachineID As String, ByVal userState As Object)
            If (Me.fensavo_get_EAN_Code_Verified_StatusOperationCompleted Is Nothing) Then
                Me.fensavo_get_EAN_Code_Verified_StatusOperationCompleted = AddressOf Me.Onfensavo_get_EAN_Code_Verified_StatusOperationCompleted
            End If
            ' The three values are sent in signature order.
            Me.InvokeAsync("fensavo_get_EAN_Code_Verified_Status", New Object() {company_id, company_key, MachineID}, Me.fensavo_get_EAN_Code_Verified_StatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the Boolean outcome, or the error, to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_EAN_Code_Verified_StatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_EAN_Code_Verified_StatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_EAN_Code_Verified_StatusCompleted(Me, New fensavo_get_EAN_Code_Verified_StatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and company_key and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_Monitor_get_DB_Changes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_Monitor_get_DB_Changes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A two-element array: company_id first, company_key second.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_Monitor_get_DB_Changes", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begins the two-argument query. Callback and asyncState stay on the client.
        ''' </summary>
        Public Function Beginfensavo_server_admin_Monitor_get_DB_Changes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_Monitor_get_DB_Changes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet or throws the fault from the finished call.
        ''' </summary>
        Public Function Endfensavo_server_admin_Monitor_get_DB_Changes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes no user state, so several calls through this overload can be pending at once.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_Monitor_get_DB_ChangesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_server_admin_Monitor_get_DB_ChangesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate set-up as the other event-based overloads, for the two-argument
        ''' query.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_Monitor_get_DB_ChangesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted = AddressOf Me.Onfensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted
            End If
            ' Sends the two values and routes the completion to the handler below.
            Me.InvokeAsync("fensavo_server_admin_Monitor_get_DB_Changes", New Object() {company_id, company_key}, Me.fensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the DB-changes Completed event when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_Monitor_get_DB_ChangesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_Monitor_get_DB_ChangesCompleted(Me, New fensavo_server_admin_Monitor_get_DB_ChangesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-argument DataSet query with the same namespace and binding settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_select_Meltbatch_at_Start_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_select_Meltbatch_at_Start_order(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the response arrives, and any fault is thrown from here.
            Dim results() As Object = Me.Invoke("fensavo_ex_select_Meltbatch_at_Start_order", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the query without blocking, and the result is read through the End method below.
        ''' </summary>
        Public Function Beginfensavo_ex_select_Meltbatch_at_Start_order(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_select_Meltbatch_at_Start_order", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 as a DataSet once the call has finished.
        ''' </summary>
        Public Function Endfensavo_ex_select_Meltbatch_at_Start_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes a user state, passing Nothing, so this call cannot
        ''' be singled out for cancellation.
        ''' </summary>
        Public Overloads Sub fensavo_ex_select_Meltbatch_at_Start_orderAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_ex_select_Meltbatch_at_Start_orderAsync(company_id, company_key, Nothing)
        End Sub
        
    End Class
    
End Namespace
