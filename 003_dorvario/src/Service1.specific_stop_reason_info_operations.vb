' Client-side proxy calls to a SOAP web service: every method packs its arguments into an object
' array and hands it to the inherited SoapHttpClientProtocol, which serializes the call, posts it
' and turns the reply back into objects. Most remote operations come in three calling styles: a
' blocking call, a Begin/End pair for the IAsyncResult pattern, and an event-based Async call
' whose reply comes back through a private handler that raises a typed Completed event. The Async
' style keeps per-operation state in lazily created completion delegate fields and in the backing
' fields of the Completed events. Every operation sends company_id and company_key as its first
' two arguments, ahead of its own parameters.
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
    ''' The action and both namespaces tell the inherited protocol how to build the message: with
    ''' literal use and wrapped style, the arguments become child elements of a wrapper element
    ''' named after the operation, and the reply is read from the response namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/collector_get_SAP_parameters", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function collector_get_SAP_parameters(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Invoke blocks until the reply arrives or the call fails; a SOAP fault or transport error
        ' is thrown from here. The string must match this method's own name, and the array must
        ' list the arguments in parameter order, because the protocol pairs values with the
        ' parameter list by position.
        Dim results() As Object = Me.Invoke("collector_get_SAP_parameters", New Object() {company_id, company_key})
        ' Element 0 of the result array holds the operation's return value; CType on a Nothing
        ' element gives Nothing, so callers should expect a Nothing DataSet as well as a filled
        ' one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns at once; callback runs when the reply
    ''' is in, and asyncState comes back on the IAsyncResult for the caller's own bookkeeping.
    ''' </summary>
    Public Function Begincollector_get_SAP_parameters(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("collector_get_SAP_parameters", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by the matching Begin call; if the call has not
    ''' finished yet, EndInvoke waits for it.
    ''' </summary>
    Public Function Endcollector_get_SAP_parameters(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any fault or network error from the call surfaces here, not in the Begin call, so the
        ' exception handling belongs around End.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so completions started through this overload cannot be
    ''' told apart by their state object.
    ''' </summary>
    Public Overloads Sub collector_get_SAP_parametersAsync(ByVal company_id As String, ByVal company_key As String)
        Me.collector_get_SAP_parametersAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub collector_get_SAP_parametersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate is built only once and reused by later calls, so repeated Async
        ' calls do not allocate a new delegate each time.
        If (Me.collector_get_SAP_parametersOperationCompleted Is Nothing) Then
            Me.collector_get_SAP_parametersOperationCompleted = AddressOf Me.Oncollector_get_SAP_parametersOperationCompleted
        End If
        ' InvokeAsync returns at once; the protocol later calls the delegate with an
        ' InvokeCompletedEventArgs, through the synchronization context captured here, so in a UI
        ' app the event arrives on the thread that started the call.
        Me.InvokeAsync("collector_get_SAP_parameters", New Object() {company_id, company_key}, Me.collector_get_SAP_parametersOperationCompleted, userState)
    End Sub
    
    Private Sub Oncollector_get_SAP_parametersOperationCompleted(ByVal arg As Object)
        ' The checked field is the hidden backing field VB creates for the Completed event; it is
        ' Nothing when no handler is attached, and then the reply, including any error, is dropped
        ' without notice.
        If (Not (Me.collector_get_SAP_parametersCompletedEvent) Is Nothing) Then
            ' The protocol always passes an InvokeCompletedEventArgs to this delegate, so the
            ' narrowing cast is expected to succeed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across unchanged, so a handler must check
            ' Error and Cancelled before it reads the result, since Results carries nothing usable
            ' after a failed call.
            RaiseEvent collector_get_SAP_parametersCompleted(Me, New collector_get_SAP_parametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding settings as the other operations; only the action and the wrapper name change,
    ''' and they must stay matched with the method name passed to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_operation_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_operation_texts(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As String
        ' The card number goes third, after the two company values; swapping it with company_key
        ' would still compile, because all three are String, but the server would receive
        ' mismatched elements.
        Dim results() As Object = Me.Invoke("fensavo_get_operation_texts", New Object() {company_id, company_key, strCard_no})
        ' The reply is text, cast with CType; an empty reply element yields Nothing rather than an
        ' empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Argument order in this array must stay the same as in the blocking call so that both styles
    ''' build identical requests.
    ''' </summary>
    Public Function Beginfensavo_get_operation_texts(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_operation_texts", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_operation_texts(ByVal asyncResult As System.IAsyncResult) As String
        ' The End call for this operation returns a String; calling it with an IAsyncResult from
        ' another operation's Begin call makes the cast below fail.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub fensavo_get_operation_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
        ' Passes Nothing as userState; use the four-argument overload when several calls are
        ' pending and the handler must know which one finished.
        Me.fensavo_get_operation_textsAsync(company_id, company_key, strCard_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy set-up as the other Async operations, keyed to this operation's own delegate
    ''' field, so each operation's completions go to its own handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_operation_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
        If (Me.fensavo_get_operation_textsOperationCompleted Is Nothing) Then
            Me.fensavo_get_operation_textsOperationCompleted = AddressOf Me.Onfensavo_get_operation_textsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_operation_texts", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_operation_textsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_operation_textsOperationCompleted(ByVal arg As Object)
        ' No handler attached means the text reply is discarded.
        If (Not (Me.fensavo_get_operation_textsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the whole results array; the String return value sits
            ' at index 0.
            RaiseEvent fensavo_get_operation_textsCompleted(Me, New fensavo_get_operation_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation and the 3_0 variant below take the same parameters; which one runs depends
    ''' only on the action and name strings, so the two must not be swapped while editing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_get_tool_tip", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function attention_get_tool_tip(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer) As String
        ' iType is an Integer boxed into the object array; with Option Strict Off, a caller may
        ' pass a String such as "2", and VB converts it to 2 before the call, while a non-numeric
        ' string throws before any request is sent.
        Dim results() As Object = Me.Invoke("attention_get_tool_tip", New Object() {company_id, company_key, machine_id, iType})
        ' The return value is text, taken from index 0 of the reply array.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The same four values go in the same order as in the blocking call, followed by the APM
    ''' callback and state.
    ''' </summary>
    Public Function Beginattention_get_tool_tip(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("attention_get_tool_tip", New Object() {company_id, company_key, machine_id, iType}, callback, asyncState)
    End Function
    
    Public Function Endattention_get_tool_tip(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the request started by the matching Begin call ends and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub attention_get_tool_tipAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer)
        ' Forwarding overload with a Nothing userState.
        Me.attention_get_tool_tipAsync(company_id, company_key, machine_id, iType, Nothing)
    End Sub
    
    Public Overloads Sub attention_get_tool_tipAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer, ByVal userState As Object)
        ' The delegate field for this operation is separate from the 3_0 variant's, so their
        ' completions never cross.
        If (Me.attention_get_tool_tipOperationCompleted Is Nothing) Then
            Me.attention_get_tool_tipOperationCompleted = AddressOf Me.Onattention_get_tool_tipOperationCompleted
        End If
        ' The array mirrors the blocking call: company_id, company_key, machine_id, then the boxed
        ' iType.
        Me.InvokeAsync("attention_get_tool_tip", New Object() {company_id, company_key, machine_id, iType}, Me.attention_get_tool_tipOperationCompleted, userState)
    End Sub
    
    Private Sub Onattention_get_tool_tipOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached, so a missing subscription looks the same as
        ' a call that never returns.
        If (Not (Me.attention_get_tool_tipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent attention_get_tool_tipCompleted(Me, New attention_get_tool_tipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A separate remote operation with its own action string; it shares the parameter list of the
    ''' tool-tip call above but has its own name, delegate field and event.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_get_tool_tip_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function attention_get_tool_tip_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer) As String
        ' The name string here carries the _3_0 suffix; dropping it would route the call to the
        ' other tool-tip operation with no compile error.
        Dim results() As Object = Me.Invoke("attention_get_tool_tip_3_0", New Object() {company_id, company_key, machine_id, iType})
        ' Index 0 holds the returned text.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginattention_get_tool_tip_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call without waiting; its IAsyncResult must be finished with the End method
        ' of this same variant.
        Return Me.BeginInvoke("attention_get_tool_tip_3_0", New Object() {company_id, company_key, machine_id, iType}, callback, asyncState)
    End Function
    
    Public Function Endattention_get_tool_tip_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the finished reply to String; errors from the call are thrown here.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub attention_get_tool_tip_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer)
        ' Forwards with a Nothing state object.
        Me.attention_get_tool_tip_3_0Async(company_id, company_key, machine_id, iType, Nothing)
    End Sub
    
    Public Overloads Sub attention_get_tool_tip_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal iType As Integer, ByVal userState As Object)
        ' Created on first use and kept for the life of the proxy.
        If (Me.attention_get_tool_tip_3_0OperationCompleted Is Nothing) Then
            Me.attention_get_tool_tip_3_0OperationCompleted = AddressOf Me.Onattention_get_tool_tip_3_0OperationCompleted
        End If
        ' The completion runs through the handler below, which raises this variant's own event.
        Me.InvokeAsync("attention_get_tool_tip_3_0", New Object() {company_id, company_key, machine_id, iType}, Me.attention_get_tool_tip_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onattention_get_tool_tip_3_0OperationCompleted(ByVal arg As Object)
        ' Same subscriber check as the other handlers: without one the reply is dropped.
        If (Not (Me.attention_get_tool_tip_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent attention_get_tool_tip_3_0Completed(Me, New attention_get_tool_tip_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet, so the reply is deserialized into tables rather than a single value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_categories_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_categories_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
        ' The machine id goes third; the two company values always lead.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id})
        ' A Nothing DataSet and a DataSet with no rows are different outcomes, and callers should
        ' handle both.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_categories_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Request content is identical to the blocking call; only the completion style differs.
        Return Me.BeginInvoke("fensavo_get_stop_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_categories_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits if needed, then rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_categories_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
        ' Nothing is passed as userState.
        Me.fensavo_get_stop_reason_categories_by_machineAsync(company_id, company_key, strMachine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_categories_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
        ' Lazy delegate set-up, as for the other operations.
        If (Me.fensavo_get_stop_reason_categories_by_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_categories_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_categories_by_machineOperationCompleted
        End If
        ' Starts the request and returns at once; the DataSet arrives later through the event.
        Me.InvokeAsync("fensavo_get_stop_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_stop_reason_categories_by_machineOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_categories_by_machineOperationCompleted(ByVal arg As Object)
        ' Drops the reply when nobody listens.
        If (Not (Me.fensavo_get_stop_reason_categories_by_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the invoke results into this operation's own event args type.
            RaiseEvent fensavo_get_stop_reason_categories_by_machineCompleted(Me, New fensavo_get_stop_reason_categories_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds the stop reason category as a fourth String after the machine id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reasons_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reasons_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_reason_category As String) As System.Data.DataSet
        ' The category follows the machine id; both are Strings, so reversing them compiles but
        ' sends each value in the other's element.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_reason_category})
        ' Index 0 is the DataSet returned by the service.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reasons_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_reason_category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four values keep the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_reason_category}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reasons_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the call that was started.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reasons_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_reason_category As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_stop_reasons_by_machineAsync(company_id, company_key, strMachine_id, strStop_reason_category, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reasons_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_reason_category As String, ByVal userState As Object)
        ' One delegate per operation, created only once.
        If (Me.fensavo_get_stop_reasons_by_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reasons_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_stop_reasons_by_machineOperationCompleted
        End If
        ' The request body matches the blocking call element for element.
        Me.InvokeAsync("fensavo_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_reason_category}, Me.fensavo_get_stop_reasons_by_machineOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reasons_by_machineOperationCompleted(ByVal arg As Object)
        ' Without a handler the reply is discarded.
        If (Not (Me.fensavo_get_stop_reasons_by_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reasons_by_machineCompleted(Me, New fensavo_get_stop_reasons_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation mixes types: an Integer stop number sits between two Strings, so the order of
    ''' the argument array is the only thing tying each value to its element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_specific_stop_reason_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_specific_stop_reason_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String) As System.Data.DataSet
        ' For example, machine "M1", stop number 5 and code "X" travel as {company_id,
        ' company_key, "M1", 5, "X"}; putting 5 last would send the code in the number's slot.
        Dim results() As Object = Me.Invoke("fensavo_get_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes the same five values as the blocking call, then the callback and state.
    ''' </summary>
    Public Function Beginfensavo_get_specific_stop_reason_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_specific_stop_reason_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the call and returns its DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_specific_stop_reason_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String)
        ' Forwards with a Nothing state object.
        Me.fensavo_get_specific_stop_reason_infoAsync(company_id, company_key, machine_id, stop_number, stop_code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_specific_stop_reason_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal userState As Object)
        ' Lazily wires this operation's completion handler.
        If (Me.fensavo_get_specific_stop_reason_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_specific_stop_reason_infoOperationCompleted = AddressOf Me.Onfensavo_get_specific_stop_reason_infoOperationCompleted
        End If
        ' The five-value array must match the blocking call's order.
        Me.InvokeAsync("fensavo_get_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code}, Me.fensavo_get_specific_stop_reason_infoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_specific_stop_reason_infoOperationCompleted(ByVal arg As Object)
        ' The reply is lost when no handler is attached.
        If (Not (Me.fensavo_get_specific_stop_reason_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_specific_stop_reason_infoCompleted(Me, New fensavo_get_specific_stop_reason_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same parameters as the specific stop reason call, plus a start and an end Date that
    ''' bound the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_partial_specific_stop_reason_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_partial_specific_stop_reason_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal dtStart_time As Date, ByVal dtEnd_time As Date) As System.Data.DataSet
        ' The two Dates are appended after stop_code; the serializer writes them as dateTime text,
        ' so whether a zone offset is sent depends on each Date's Kind.
        Dim results() As Object = Me.Invoke("fensavo_get_partial_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code, dtStart_time, dtEnd_time})
        ' Index 0 holds the returned DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_partial_specific_stop_reason_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal dtStart_time As Date, ByVal dtEnd_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Seven values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_partial_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code, dtStart_time, dtEnd_time}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_partial_specific_stop_reason_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the call ends; errors surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_partial_specific_stop_reason_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal dtStart_time As Date, ByVal dtEnd_time As Date)
        ' Passes Nothing as userState after both Dates.
        Me.fensavo_get_partial_specific_stop_reason_infoAsync(company_id, company_key, machine_id, stop_number, stop_code, dtStart_time, dtEnd_time, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_partial_specific_stop_reason_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_code As String, ByVal dtStart_time As Date, ByVal dtEnd_time As Date, ByVal userState As Object)
        ' The delegate is created once and kept.
        If (Me.fensavo_get_partial_specific_stop_reason_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_partial_specific_stop_reason_infoOperationCompleted = AddressOf Me.Onfensavo_get_partial_specific_stop_reason_infoOperationCompleted
        End If
        ' Uses the same seven-value array as the blocking call; the start Date must come before
        ' the end Date in the array.
        Me.InvokeAsync("fensavo_get_partial_specific_stop_reason_info", New Object() {company_id, company_key, machine_id, stop_number, stop_code, dtStart_time, dtEnd_time}, Me.fensavo_get_partial_specific_stop_reason_infoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_partial_specific_stop_reason_infoOperationCompleted(ByVal arg As Object)
        ' Nothing is raised without a subscriber.
        If (Not (Me.fensavo_get_partial_specific_stop_reason_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_partial_specific_stop_reason_infoCompleted(Me, New fensavo_get_partial_specific_stop_reason_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only a stop code besides the company values; no machine id is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_preset_stop_reason_group_by_stop_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_preset_stop_reason_group_by_stop_code(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String) As System.Data.DataSet
        ' Three values in order: company_id, company_key, stop_code.
        Dim results() As Object = Me.Invoke("fensavo_get_preset_stop_reason_group_by_stop_code", New Object() {company_id, company_key, stop_code})
        ' The DataSet reply is taken from index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_preset_stop_reason_group_by_stop_code(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking call.
        Return Me.BeginInvoke("fensavo_get_preset_stop_reason_group_by_stop_code", New Object() {company_id, company_key, stop_code}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_preset_stop_reason_group_by_stop_code(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the finished reply to DataSet after EndInvoke rethrows any failure.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_preset_stop_reason_group_by_stop_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_preset_stop_reason_group_by_stop_codeAsync(company_id, company_key, stop_code, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_preset_stop_reason_group_by_stop_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_code As String, ByVal userState As Object)
        ' Creates this operation's completion delegate on first use.
        If (Me.fensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted = AddressOf Me.Onfensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted
        End If
        ' The reply comes back through the handler below.
        Me.InvokeAsync("fensavo_get_preset_stop_reason_group_by_stop_code", New Object() {company_id, company_key, stop_code}, Me.fensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is dropped.
        If (Not (Me.fensavo_get_preset_stop_reason_group_by_stop_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_preset_stop_reason_group_by_stop_codeCompleted(Me, New fensavo_get_preset_stop_reason_group_by_stop_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike fensavo_get_stop_reasons_by_machine, no machine id is sent, so the result covers the
    ''' category across all machines the service knows for this company.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_by_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_by_category(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason_category As String) As System.Data.DataSet
        ' The category is the only argument after the company values, so the request has three
        ' elements.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_by_category", New Object() {company_id, company_key, strStop_reason_category})
        ' Index 0 of the reply holds the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_by_category(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason_category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Matches the blocking call's three values.
        Return Me.BeginInvoke("fensavo_get_stop_reason_by_category", New Object() {company_id, company_key, strStop_reason_category}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_by_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows errors from the finished call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason_category As String)
        ' Forwards with a Nothing userState.
        Me.fensavo_get_stop_reason_by_categoryAsync(company_id, company_key, strStop_reason_category, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason_category As String, ByVal userState As Object)
        ' Lazy, one-time delegate creation.
        If (Me.fensavo_get_stop_reason_by_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_by_categoryOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_by_categoryOperationCompleted
        End If
        ' Starts the request and returns at once.
        Me.InvokeAsync("fensavo_get_stop_reason_by_category", New Object() {company_id, company_key, strStop_reason_category}, Me.fensavo_get_stop_reason_by_categoryOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_by_categoryOperationCompleted(ByVal arg As Object)
        ' Drops the reply without a subscriber.
        If (Not (Me.fensavo_get_stop_reason_by_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reason_by_categoryCompleted(Me, New fensavo_get_stop_reason_by_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The third argument is an RFID string sent after the company values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_palettes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_palettes(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String) As System.Data.DataSet
        ' Three String values, so their order in the array is the only thing keeping the RFID in
        ' its own element.
        Dim results() As Object = Me.Invoke("fensavo_ex_palettes", New Object() {company_id, company_key, RFID})
        ' The reply is a DataSet at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_ex_palettes(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking call.
        Return Me.BeginInvoke("fensavo_ex_palettes", New Object() {company_id, company_key, RFID}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_ex_palettes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error and casts the reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_ex_palettesAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String)
        ' Forwards to the four-argument overload with a Nothing userState.
        Me.fensavo_ex_palettesAsync(company_id, company_key, RFID, Nothing)
    End Sub
    
End Class
