' Calls remote SOAP operations over HTTP, offering each operation as a blocking call, as a
' Begin/End pair built on IAsyncResult, and as event-based Async overloads whose result arrives
' through a Completed event. Each style packs its arguments into an Object array in the server's
' parameter order and passes it, with the operation name, to Invoke, BeginInvoke or InvokeAsync
' inherited from SoapHttpClientProtocol, which serializes the request and parses the reply. The
' reply comes back as an Object array whose first element is the return value, cast to the
' declared type. For the event style, a per-operation callback field is filled on first use and
' routes the finished call to a private handler that raises the matching event only when someone
' has subscribed. Option Strict Off allows implicit narrowing and late-bound conversions, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the machine lines list request without blocking the caller; the outcome is delivered
    ''' later through the matching Completed event, not through a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_lines_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The callback delegate is created lazily and then cached in the field, so repeated async
        ' calls reuse one delegate instead of allocating a new one for each request.
        If (Me.fensavo_get_machine_lines_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_lines_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_lines_listOperationCompleted
        End If
        ' The array order must match the server's parameter order exactly, because the wrapped
        ' literal style writes the elements in array order. InvokeAsync captures the caller's
        ' synchronization context, so the completion callback is posted back to that context, for
        ' example the UI thread of a forms client.
        Me.InvokeAsync("fensavo_get_machine_lines_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_lines_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished call from InvokeAsync and turns it into the typed event for this
    ''' operation; arg is always the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub Onfensavo_get_machine_lines_listOperationCompleted(ByVal arg As Object)
        ' In VB the hidden XEvent field holds the event's delegate list and is Nothing while no
        ' handler is attached, so with no subscribers the result is silently dropped.
        If (Not (Me.fensavo_get_machine_lines_listCompletedEvent) Is Nothing) Then
            ' The cast is needed because the SendOrPostCallback signature hands the state over as
            ' Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through unchanged, so a handler must check them
            ' before reading the result; when the call failed, Results carries no usable value.
            RaiseEvent fensavo_get_machine_lines_listCompleted(Me, New fensavo_get_machine_lines_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAP action header and the request and response namespaces. Literal
    ''' wrapped style means the request body is a single element named after the operation, with one
    ''' child per parameter in declared order, and the reply is unwrapped the same way.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ws_template", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ws_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives or the proxy's Timeout expires; a SOAP
        ' fault from the server surfaces here as a SoapException, and network failures surface as
        ' WebException.
        Dim results() As Object = Me.Invoke("fensavo_ws_template", New Object() {company_id, company_key})
        ' Element 0 of the results array is the operation's return value, and any out parameters
        ' would follow it; the deserializer has already produced a DataSet, so the CType only
        ' narrows the static type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request on a background I/O path and returns at once. The caller must pass
    ''' the returned IAsyncResult to the matching End method, either from callback or later, to get
    ''' the DataSet and any exception.
    ''' </summary>
    Public Function Beginfensavo_ws_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_ws_template", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits if the call has not finished yet, then unpacks the reply the same way as the blocking
    ''' call.
    ''' </summary>
    Public Function Endfensavo_ws_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any fault or transport error raised during the asynchronous call, so
        ' exceptions appear here and not in BeginInvoke.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload for callers that run a single call at a time; a Nothing userState
    ''' leaves no token for CancelAsync to target this particular call.
    ''' </summary>
    Public Overloads Sub fensavo_ws_templateAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_ws_templateAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is handed back unchanged in the Completed event args and lets concurrent calls be
    ''' told apart; the base class rejects a non-null userState that is already in use by a pending
    ''' call.
    ''' </summary>
    Public Overloads Sub fensavo_ws_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Same lazy one-time delegate setup as the other operations, kept per operation so each
        ' completion is routed to its own handler and event.
        If (Me.fensavo_ws_templateOperationCompleted Is Nothing) Then
            Me.fensavo_ws_templateOperationCompleted = AddressOf Me.Onfensavo_ws_templateOperationCompleted
        End If
        Me.InvokeAsync("fensavo_ws_template", New Object() {company_id, company_key}, Me.fensavo_ws_templateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event fires on the context captured when the Async call was made, so handlers may touch
    ''' UI controls when the call came from the UI thread.
    ''' </summary>
    Private Sub Onfensavo_ws_templateOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when nothing listens, which also means an unobserved
        ' failure of this call is never reported anywhere.
        If (Not (Me.fensavo_ws_templateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_ws_templateCompleted(Me, New fensavo_ws_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes four string parameters and returns an Integer; the two trailing parameters must stay
    ''' in this order, since wrapped style binds them by position in the array as well as by element
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF199_suggested_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_SF199_suggested_qty(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal strWarehouse_location As String) As Integer
        ' Arguments go into the array in the same order as the method signature: company_id,
        ' company_key, strPart_no, strWarehouse_location.
        Dim results() As Object = Me.Invoke("fensavo_get_SF199_suggested_qty", New Object() {company_id, company_key, strPart_no, strWarehouse_location})
        ' The Integer is read from results(0). For example, a reply element holding 12
        ' deserializes to a boxed 12, and CType unboxes it to 12.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The same four arguments as the blocking form, followed by the standard callback and
    ''' asyncState pair that BeginInvoke expects last.
    ''' </summary>
    Public Function Beginfensavo_get_SF199_suggested_qty(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_SF199_suggested_qty", New Object() {company_id, company_key, strPart_no, strWarehouse_location}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call; a result from another operation
    ''' would be unpacked against the wrong reply layout.
    ''' </summary>
    Public Function Endfensavo_get_SF199_suggested_qty(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so two overlapping calls through this overload cannot be
    ''' distinguished in the Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF199_suggested_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal strWarehouse_location As String)
        Me.fensavo_get_SF199_suggested_qtyAsync(company_id, company_key, strPart_no, strWarehouse_location, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point; returns immediately and reports the Integer through the Completed
    ''' event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF199_suggested_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal userState As Object)
        If (Me.fensavo_get_SF199_suggested_qtyOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF199_suggested_qtyOperationCompleted = AddressOf Me.Onfensavo_get_SF199_suggested_qtyOperationCompleted
        End If
        ' The object array is rebuilt for every call, so later changes to the caller's variables
        ' do not affect a request already queued.
        Me.InvokeAsync("fensavo_get_SF199_suggested_qty", New Object() {company_id, company_key, strPart_no, strWarehouse_location}, Me.fensavo_get_SF199_suggested_qtyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base class completion data into the typed args class for this operation, which
    ''' exposes the returned Integer to subscribers.
    ''' </summary>
    Private Sub Onfensavo_get_SF199_suggested_qtyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF199_suggested_qtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_SF199_suggested_qtyCompleted(Me, New fensavo_get_SF199_suggested_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action string is split over two lines with &amp; _ and joined into one constant at
    ''' compile time; any edit must keep the joined text identical to the action the server expects,
    ''' or the request will not be dispatched.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_missing_insert_tools_from_v" & _ 
        "irtual_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_missing_insert_tools_from_virtual_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
        ' Three string arguments in signature order; the Boolean reply is unboxed from results(0)
        ' below.
        Dim results() As Object = Me.Invoke("fensavo_create_missing_insert_tools_from_virtual_tool", New Object() {company_id, company_key, tool_id})
        ' The reply is deserialized as xs:boolean, so the text true becomes True and false becomes
        ' False before this cast.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start for the same operation; pair it with the End method below, whose call
    ''' either returns the Boolean or rethrows the failure.
    ''' </summary>
    Public Function Beginfensavo_create_missing_insert_tools_from_virtual_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_missing_insert_tools_from_virtual_tool", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for completion if needed and reads the Boolean from the first slot of the unwrapped
    ''' reply.
    ''' </summary>
    Public Function Endfensavo_create_missing_insert_tools_from_virtual_tool(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Single-call convenience overload that forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_create_missing_insert_tools_from_virtual_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
        Me.fensavo_create_missing_insert_tools_from_virtual_toolAsync(company_id, company_key, tool_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is set only on the first call; later calls skip the assignment and reuse
    ''' the cached callback.
    ''' </summary>
    Public Overloads Sub fensavo_create_missing_insert_tools_from_virtual_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
        If (Me.fensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted Is Nothing) Then
            Me.fensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted = AddressOf Me.Onfensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted
        End If
        Me.InvokeAsync("fensavo_create_missing_insert_tools_from_virtual_tool", New Object() {company_id, company_key, tool_id}, Me.fensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished call started through the Async overloads of this operation and raises
    ''' its Completed event if anyone has subscribed.
    ''' </summary>
    Private Sub Onfensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_missing_insert_tools_from_virtual_toolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_missing_insert_tools_from_virtual_toolCompleted(Me, New fensavo_create_missing_insert_tools_from_virtual_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters of mixed types; scrap_qty travels as xs:double and
    ''' ignore_current_scrap_reason as xs:boolean, so the server's types for these elements must
    ''' match or deserialization fails on its side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_on_latest_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_on_latest_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal ignore_current_scrap_reason As Boolean) As Boolean
        ' The Double and Boolean are boxed into the Object array; their position from third to
        ' sixth must follow the server's parameter list.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_on_latest_order", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_qty, ignore_current_scrap_reason})
        ' Returns the Boolean from results(0); a failure is raised as an exception, not returned
        ' as False by this proxy.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Same six arguments as the blocking call, then callback and asyncState; the End call below
    ''' gets the result.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_on_latest_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal ignore_current_scrap_reason As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_on_latest_order", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_qty, ignore_current_scrap_reason}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the Boolean once the asynchronous call has ended, rethrowing a fault or transport
    ''' error if one occurred.
    ''' </summary>
    Public Function Endfensavo_report_scrap_on_latest_order(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload without userState; forwards every argument unchanged and adds Nothing as the token.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_on_latest_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal ignore_current_scrap_reason As Boolean)
        Me.fensavo_report_scrap_on_latest_orderAsync(company_id, company_key, machine_id, scrap_reason, scrap_qty, ignore_current_scrap_reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the six-argument call; the result and any error arrive through the
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_on_latest_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal ignore_current_scrap_reason As Boolean, ByVal userState As Object)
        If (Me.fensavo_report_scrap_on_latest_orderOperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_on_latest_orderOperationCompleted = AddressOf Me.Onfensavo_report_scrap_on_latest_orderOperationCompleted
        End If
        ' Argument order here must be kept in step with the synchronous and Begin forms, since all
        ' three send the same request layout.
        Me.InvokeAsync("fensavo_report_scrap_on_latest_order", New Object() {company_id, company_key, machine_id, scrap_reason, scrap_qty, ignore_current_scrap_reason}, Me.fensavo_report_scrap_on_latest_orderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion data into the args class for this operation before raising
    ''' the event.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_on_latest_orderOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_scrap_on_latest_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_scrap_on_latest_orderCompleted(Me, New fensavo_report_scrap_on_latest_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an Integer for one tool identifier; the proxy passes the number through without
    ''' interpreting it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_Monitor_SF174_tool_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_Monitor_SF174_tool_status(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String) As Integer
        ' Three arguments in signature order; the reply's first element holds the Integer.
        Dim results() As Object = Me.Invoke("fensavo_get_Monitor_SF174_tool_status", New Object() {company_id, company_key, strTool_id})
        ' For example, a reply of 0 unboxes to 0 and a reply of 3 to 3; the value is returned
        ' unchanged.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin half of the asynchronous pair; the End method below must be called with the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_Monitor_SF174_tool_status(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_Monitor_SF174_tool_status", New Object() {company_id, company_key, strTool_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and unpacks the Integer, rethrowing any error raised during the call.
    ''' </summary>
    Public Function Endfensavo_get_Monitor_SF174_tool_status(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_Monitor_SF174_tool_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String)
        Me.fensavo_get_Monitor_SF174_tool_statusAsync(company_id, company_key, strTool_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the callback, then queues the request; the result arrives through the
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_Monitor_SF174_tool_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal userState As Object)
        If (Me.fensavo_get_Monitor_SF174_tool_statusOperationCompleted Is Nothing) Then
            Me.fensavo_get_Monitor_SF174_tool_statusOperationCompleted = AddressOf Me.Onfensavo_get_Monitor_SF174_tool_statusOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_Monitor_SF174_tool_status", New Object() {company_id, company_key, strTool_id}, Me.fensavo_get_Monitor_SF174_tool_statusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed Completed event for this operation only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_Monitor_SF174_tool_statusOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_Monitor_SF174_tool_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_Monitor_SF174_tool_statusCompleted(Me, New fensavo_get_Monitor_SF174_tool_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another action string split with &amp; _; the two pieces join into one constant, so the
    ''' split point does not change what is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_files_for_admi" & _ 
        "n", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_files_for_admin(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Takes only the two shared company arguments and returns a DataSet built from the reply
        ' by the XML deserializer.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_files_for_admin", New Object() {company_id, company_key})
        ' results(0) already holds a DataSet instance, so the CType succeeds without conversion; a
        ' nil reply element would give Nothing here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the request asynchronously with just the two company arguments plus callback and
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_files_for_admin(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_files_for_admin", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call and returns the DataSet, or rethrows any fault raised by the server.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_files_for_admin(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Single-call overload that forwards with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_files_for_adminAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_internal_activity_files_for_adminAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point; the DataSet is delivered through the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_files_for_adminAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_internal_activity_files_for_adminOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_files_for_adminOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_files_for_adminOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_internal_activity_files_for_admin", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_files_for_adminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes the finished call into the typed Completed event for this operation when there is a
    ''' subscriber.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_files_for_adminOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_internal_activity_files_for_adminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_internal_activity_files_for_adminCompleted(Me, New fensavo_get_internal_activity_files_for_adminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Double for one machine identifier; the reply is read as xs:double, so a fractional
    ''' value such as 12.5 is kept.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_cycle_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_cycle_time(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Double
        ' Packs the three arguments in the order the server expects and blocks until the reply or
        ' a timeout.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_cycle_time", New Object() {company_id, company_key, strMachine_id})
        ' Unboxes the Double from results(0); for example, a reply of 42.75 is returned as 42.75.
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' Begin half; pair with the End method below, which yields the Double.
    ''' </summary>
    Public Function Beginfensavo_get_machine_cycle_time(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_cycle_time", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for completion and returns the Double, rethrowing any error.
    ''' </summary>
    Public Function Endfensavo_get_machine_cycle_time(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState for callers that make one call at a time.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_cycle_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
        Me.fensavo_get_machine_cycle_timeAsync(company_id, company_key, strMachine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the request; the Double arrives later in the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_cycle_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_cycle_timeOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_cycle_timeOperationCompleted = AddressOf Me.Onfensavo_get_machine_cycle_timeOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_cycle_time", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_machine_cycle_timeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed args from the completion data and raises the event when a handler is
    ''' present.
    ''' </summary>
    Private Sub Onfensavo_get_machine_cycle_timeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_cycle_timeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_cycle_timeCompleted(Me, New fensavo_get_machine_cycle_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is again joined from two literals at compile time; the full joined text
    ''' must equal the server's action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_refresh_internal_activity_pdf_refer" & _ 
        "ence", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_refresh_internal_activity_pdf_reference(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' record_no is boxed as an Integer and sent as xs:int, so values outside the Int32 range
        ' cannot be passed.
        Dim results() As Object = Me.Invoke("fensavo_refresh_internal_activity_pdf_reference", New Object() {company_id, company_key, record_no})
        ' Returns the Boolean from the unwrapped reply; errors arrive as exceptions rather than
        ' False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start with the record number; complete it through the End method below.
    ''' </summary>
    Public Function Beginfensavo_refresh_internal_activity_pdf_reference(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_refresh_internal_activity_pdf_reference", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the call and unpacks the Boolean, rethrowing a fault if one occurred.
    ''' </summary>
    Public Function Endfensavo_refresh_internal_activity_pdf_reference(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_refresh_internal_activity_pdf_referenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_refresh_internal_activity_pdf_referenceAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the callback on first use, then queues the request for the event-based flow.
    ''' </summary>
    Public Overloads Sub fensavo_refresh_internal_activity_pdf_referenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_refresh_internal_activity_pdf_referenceOperationCompleted Is Nothing) Then
            Me.fensavo_refresh_internal_activity_pdf_referenceOperationCompleted = AddressOf Me.Onfensavo_refresh_internal_activity_pdf_referenceOperationCompleted
        End If
        Me.InvokeAsync("fensavo_refresh_internal_activity_pdf_reference", New Object() {company_id, company_key, record_no}, Me.fensavo_refresh_internal_activity_pdf_referenceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed Completed event for this operation only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_refresh_internal_activity_pdf_referenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_refresh_internal_activity_pdf_referenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_refresh_internal_activity_pdf_referenceCompleted(Me, New fensavo_refresh_internal_activity_pdf_referenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters mixing Integer, String and Boolean, with an Integer reply; the same parameter
    ''' list is used by the copy operation further down, which differs only in the action and
    ''' operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_copy_checklist_16_1_75", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_copy_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean) As Integer
        ' Arguments are packed in signature order; record_no and document_record_no are separate
        ' Integer elements and must not be swapped, since they are positional in the array.
        Dim results() As Object = Me.Invoke("fensavo_copy_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf})
        ' The Integer reply is taken from results(0) and returned as received.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form with the same six arguments, then callback and asyncState.
    ''' </summary>
    Public Function Beginfensavo_copy_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_copy_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and unpacks the Integer reply of the Begin call it is paired with.
    ''' </summary>
    Public Function Endfensavo_copy_checklist_16_1_75(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards every argument with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_copy_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean)
        Me.fensavo_copy_checklist_16_1_75Async(company_id, company_key, record_no, description, document_record_no, update_pdf, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the Integer reply arrives through the Completed event args.
    ''' </summary>
    Public Overloads Sub fensavo_copy_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal userState As Object)
        If (Me.fensavo_copy_checklist_16_1_75OperationCompleted Is Nothing) Then
            Me.fensavo_copy_checklist_16_1_75OperationCompleted = AddressOf Me.Onfensavo_copy_checklist_16_1_75OperationCompleted
        End If
        Me.InvokeAsync("fensavo_copy_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, Me.fensavo_copy_checklist_16_1_75OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed Completed event for this copy operation when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_copy_checklist_16_1_75OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_copy_checklist_16_1_75CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_copy_checklist_16_1_75Completed(Me, New fensavo_copy_checklist_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same signature and reply type as the copy operation above, but a different action and
    ''' operation name, so the server treats it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_copy_checklist_23_4_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_copy_checklist_23_4_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean) As Integer
        ' Sends the six arguments under this operation name; changing only the name string here
        ' would redirect the call to the other copy operation.
        Dim results() As Object = Me.Invoke("fensavo_copy_checklist_23_4_0", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf})
        ' Unboxes the Integer reply from results(0).
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form for this copy operation; pair it with the End method below.
    ''' </summary>
    Public Function Beginfensavo_copy_checklist_23_4_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_copy_checklist_23_4_0", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the asynchronous call and returns the Integer, rethrowing any failure.
    ''' </summary>
    Public Function Endfensavo_copy_checklist_23_4_0(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Convenience overload that forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_copy_checklist_23_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean)
        Me.fensavo_copy_checklist_23_4_0Async(company_id, company_key, record_no, description, document_record_no, update_pdf, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the delegate field is filled on the first call and reused afterwards.
    ''' </summary>
    Public Overloads Sub fensavo_copy_checklist_23_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal userState As Object)
        If (Me.fensavo_copy_checklist_23_4_0OperationCompleted Is Nothing) Then
            Me.fensavo_copy_checklist_23_4_0OperationCompleted = AddressOf Me.Onfensavo_copy_checklist_23_4_0OperationCompleted
        End If
        ' Queues the request with the same argument order as the blocking and Begin forms.
        Me.InvokeAsync("fensavo_copy_checklist_23_4_0", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, Me.fensavo_copy_checklist_23_4_0OperationCompleted, userState)
    End Sub
    
End Class
