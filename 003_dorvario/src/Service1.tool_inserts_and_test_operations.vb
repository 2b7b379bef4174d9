' Wraps a set of remote SOAP operations as client calls, and offers each in three forms that share
' one transport: a blocking call, a Begin/End pair and an event-driven Async form. Every form
' passes an operation name and an object array of arguments to the inherited
' SoapHttpClientProtocol machinery. That machinery finds the SOAP-attributed method of that name
' in this class to build the request, and the code reads the first element of the returned array
' as the result. The Async forms lazily store a completion delegate in a per-operation field, and
' that handler turns the raw completion into typed event args and raises the operation's Completed
' event. With Option Strict Off, the CType casts are the only type checks on results, and they run
' when a call returns, not when the code compiles.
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
        ''' Begin/End pair for fensavo_get_all_buffer_info. The string must equal the name of the
        ''' SOAP-attributed synchronous method on this class, because BeginInvoke finds the
        ''' operation's action and namespaces by that name. A mismatch fails at call time, not at
        ''' compile time.
        ''' </summary>
        Public Function Beginfensavo_get_all_buffer_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_all_buffer_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the call started by the matching Begin method if it has not finished
        ''' yet. It rethrows any SOAP fault or transport error from that call here, so errors show
        ''' up at End, not at Begin. Element 0 is the operation's return value. Each IAsyncResult
        ''' should be ended exactly once, by the End method of the same operation.
        ''' </summary>
        Public Function Endfensavo_get_all_buffer_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a handler cannot use state to tell apart completions
        ''' started through this overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_buffer_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_all_buffer_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_all_buffer_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The SendOrPostCallback is built on first use and kept in the field, so later calls
            ' reuse one delegate. The check takes no lock, but two threads racing here would only
            ' build equivalent delegates to the same handler.
            If (Me.fensavo_get_all_buffer_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_buffer_infoOperationCompleted = AddressOf Me.Onfensavo_get_all_buffer_infoOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion handler is posted through the
            ' synchronization context captured at this call, so in a UI application the Completed
            ' event runs on the calling UI thread. userState is handed back unchanged in the event
            ' args, and CancelAsync uses it to pick out this call.
            Me.InvokeAsync("fensavo_get_all_buffer_info", New Object() {company_id, company_key}, Me.fensavo_get_all_buffer_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished InvokeAsync call. It is the only place where the untyped
        ''' completion becomes the operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_all_buffer_infoOperationCompleted(ByVal arg As Object)
            ' VB exposes an event's delegate list through a hidden field named with the suffix
            ' Event. Testing it for Nothing skips building event args when no handler is attached,
            ' and in that case the result, including any error, is silently dropped.
            If (Not (Me.fensavo_get_all_buffer_infoCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync gives its callback an
                ' InvokeCompletedEventArgs. Results is the same object array the End methods read,
                ' Error carries a fault or transport failure, and Cancelled reports a CancelAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The proxy itself is the sender, and the four completion values are passed
                ' through in the order the typed event args constructor takes them.
                RaiseEvent fensavo_get_all_buffer_infoCompleted(Me, New fensavo_get_all_buffer_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header and the request and response namespaces come from this attribute,
        ''' not from the string given to Invoke. Literal use with Wrapped style sends the arguments
        ''' as child elements of one wrapper element named after the operation, each named after the
        ''' matching parameter of this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_inserts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Invoke blocks the caller until the response arrives or the proxy's Timeout elapses.
            ' It throws SoapException for a fault returned by the service and WebException for
            ' transport errors. The array is mapped to this method's parameters by position, so
            ' swapping two String entries would still compile but would send each value under the
            ' other element's name.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_inserts", New Object() {company_id, company_key, tool_id})
            ' The DataSet is rebuilt on the client from the schema and rows in the response, so
            ' changes made to it stay local to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin starts the request and returns immediately. The callback, if given, runs on a
        ''' thread-pool thread rather than the caller's. Whoever holds the returned IAsyncResult
        ''' must pass it to the End method to get the DataSet or the rethrown fault.
        ''' </summary>
        Public Function Beginfensavo_get_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_inserts", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The cast is checked only at run time: a response of another type would raise
        ''' InvalidCastException here, after the call itself succeeded.
        ''' </summary>
        Public Function Endfensavo_get_tool_inserts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the four-argument overload with Nothing as userState. Concurrent calls started
        ''' this way share one null state in their completions.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_get_tool_insertsAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_insertsOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_insertsOperationCompleted = AddressOf Me.Onfensavo_get_tool_insertsOperationCompleted
            End If
            ' Each operation has its own completion field and handler, so a call here raises only
            ' the tool-inserts Completed event. Concurrent calls to this same operation share the
            ' field and differ only by userState.
            Me.InvokeAsync("fensavo_get_tool_inserts", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_insertsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_insertsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_insertsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, so a subscriber should check Error and Cancelled before using the result.
                RaiseEvent fensavo_get_tool_insertsCompleted(Me, New fensavo_get_tool_insertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate operation with its own SOAPAction and the same parameters as
        ''' fensavo_get_tool_inserts. The two are not interchangeable, because the action and
        ''' element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_inserts_SF362", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_inserts_SF362(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_tool_inserts_SF362", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Only the operation string separates this call from the plain tool-inserts Begin method,
        ''' because the argument arrays are identical. Changing the string to the other name would
        ''' silently call the other operation.
        ''' </summary>
        Public Function Beginfensavo_get_tool_inserts_SF362(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_inserts_SF362", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive an IAsyncResult from the SF362 Begin method. EndInvoke does not check which
        ''' operation name the result came from, and the cast only checks the type, which both
        ''' tool-inserts operations share.
        ''' </summary>
        Public Function Endfensavo_get_tool_inserts_SF362(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_tool_inserts_SF362Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_get_tool_inserts_SF362Async(company_id, company_key, tool_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own completion field, separate from the plain tool-inserts field, so the two
        ''' operations' events never cross.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_inserts_SF362Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_inserts_SF362OperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_inserts_SF362OperationCompleted = AddressOf Me.Onfensavo_get_tool_inserts_SF362OperationCompleted
            End If
            ' Sends the same three values as the plain operation under its own name. userState
            ' comes back in the SF362 Completed event args.
            Me.InvokeAsync("fensavo_get_tool_inserts_SF362", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_inserts_SF362OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_inserts_SF362OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_inserts_SF362CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_inserts_SF362Completed(Me, New fensavo_get_tool_inserts_SF362CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All five arguments are Strings sent as given. The proxy does no check on in_or_out or on
        ''' the ids, so any validation happens on the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/JB_test_function", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JB_test_function(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal in_or_out As String) As Date
            Dim results() As Object = Me.Invoke("JB_test_function", New Object() {company_id, company_key, employee_id, machine_id, in_or_out})
            ' CType unboxes the Date. Date is a value type, so the result is never Nothing; if
            ' element 0 were Nothing, VB would give the default Date instead of throwing.
            Return CType(results(0),Date)
        End Function
        
        Public Function BeginJB_test_function(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal in_or_out As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("JB_test_function", New Object() {company_id, company_key, employee_id, machine_id, in_or_out}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the same way as the blocking form, so a missing value would again come back as
        ''' the default Date rather than an error.
        ''' </summary>
        Public Function EndJB_test_function(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub JB_test_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal in_or_out As String)
            Me.JB_test_functionAsync(company_id, company_key, employee_id, machine_id, in_or_out, Nothing)
        End Sub
        
        ''' <summary>
        ''' All five strings are captured in the array at this call, so reassigning the caller's
        ''' variables afterwards does not change what is sent.
        ''' </summary>
        Public Overloads Sub JB_test_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal in_or_out As String, ByVal userState As Object)
            If (Me.JB_test_functionOperationCompleted Is Nothing) Then
                Me.JB_test_functionOperationCompleted = AddressOf Me.OnJB_test_functionOperationCompleted
            End If
            Me.InvokeAsync("JB_test_function", New Object() {company_id, company_key, employee_id, machine_id, in_or_out}, Me.JB_test_functionOperationCompleted, userState)
        End Sub
        
        Private Sub OnJB_test_functionOperationCompleted(ByVal arg As Object)
            If (Not (Me.JB_test_functionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JB_test_functionCompleted(Me, New JB_test_functionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only inputs are the company id and key. The Boolean result is the only signal this
        ''' operation returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/test_bugsnag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function test_bugsnag(ByVal company_id As String, ByVal company_key As String) As Boolean
            Dim results() As Object = Me.Invoke("test_bugsnag", New Object() {company_id, company_key})
            ' If element 0 were Nothing, CType would give False, so a missing value and a real
            ' False look the same to callers.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Begintest_bugsnag(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("test_bugsnag", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call before the Boolean is read, so a False here always
        ''' comes from a completed response.
        ''' </summary>
        Public Function Endtest_bugsnag(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub test_bugsnagAsync(ByVal company_id As String, ByVal company_key As String)
            Me.test_bugsnagAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub test_bugsnagAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.test_bugsnagOperationCompleted Is Nothing) Then
                Me.test_bugsnagOperationCompleted = AddressOf Me.Ontest_bugsnagOperationCompleted
            End If
            ' Uses only the company id and key. userState is the sole way to tell apart
            ' overlapping calls to this operation.
            Me.InvokeAsync("test_bugsnag", New Object() {company_id, company_key}, Me.test_bugsnagOperationCompleted, userState)
        End Sub
        
        Private Sub Ontest_bugsnagOperationCompleted(ByVal arg As Object)
            If (Not (Me.test_bugsnagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent test_bugsnagCompleted(Me, New test_bugsnagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two inputs as the Boolean operation above but a different action and return type.
        ''' The two are not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/test_bugsnag_method_log", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function test_bugsnag_method_log(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("test_bugsnag_method_log", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Begintest_bugsnag_method_log(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("test_bugsnag_method_log", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Receives a DataSet rebuilt from the response, independent of any earlier result from the
        ''' same operation.
        ''' </summary>
        Public Function Endtest_bugsnag_method_log(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub test_bugsnag_method_logAsync(ByVal company_id As String, ByVal company_key As String)
            Me.test_bugsnag_method_logAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub test_bugsnag_method_logAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.test_bugsnag_method_logOperationCompleted Is Nothing) Then
                Me.test_bugsnag_method_logOperationCompleted = AddressOf Me.Ontest_bugsnag_method_logOperationCompleted
            End If
            Me.InvokeAsync("test_bugsnag_method_log", New Object() {company_id, company_key}, Me.test_bugsnag_method_logOperationCompleted, userState)
        End Sub
        
        Private Sub Ontest_bugsnag_method_logOperationCompleted(ByVal arg As Object)
            If (Not (Me.test_bugsnag_method_logCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent test_bugsnag_method_logCompleted(Me, New test_bugsnag_method_logCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Double arguments are written as xs:double text in invariant format, so decimal
        ''' separators do not depend on the client's culture. plan_ctime is a String, so it is sent
        ''' exactly as given and any parsing of it happens on the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/test_SF105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function test_SF105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal plan_ctime As String, ByVal insatser As Double, ByVal alternative_unit_recalc_factor As Double, ByVal part_no As String, ByVal card_no As String) As String
            ' Eight values are mapped by position. insatser and alternative_unit_recalc_factor are
            ' both Double, so swapping them would compile and send each number under the other's
            ' name.
            Dim results() As Object = Me.Invoke("test_SF105", New Object() {company_id, company_key, machine_id, plan_ctime, insatser, alternative_unit_recalc_factor, part_no, card_no})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The argument array must be built the same way as in the blocking call, or the Begin form
        ''' would send a differently ordered request.
        ''' </summary>
        Public Function Begintest_SF105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal plan_ctime As String, ByVal insatser As Double, ByVal alternative_unit_recalc_factor As Double, ByVal part_no As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("test_SF105", New Object() {company_id, company_key, machine_id, plan_ctime, insatser, alternative_unit_recalc_factor, part_no, card_no}, callback, asyncState)
        End Function
        
        Public Function Endtest_SF105(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Takes the same eight values in the same order and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub test_SF105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal plan_ctime As String, ByVal insatser As Double, ByVal alternative_unit_recalc_factor As Double, ByVal part_no As String, ByVal card_no As String)
            Me.test_SF105Async(company_id, company_key, machine_id, plan_ctime, insatser, alternative_unit_recalc_factor, part_no, card_no, Nothing)
        End Sub
        
        Public Overloads Sub test_SF105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal plan_ctime As String, ByVal insatser As Double, ByVal alternative_unit_recalc_factor As Double, ByVal part_no As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.test_SF105OperationCompleted Is Nothing) Then
                Me.test_SF105OperationCompleted = AddressOf Me.Ontest_SF105OperationCompleted
            End If
            ' Doubles are boxed into the Object array at this call, so the values sent are fixed
            ' when the call starts.
            Me.InvokeAsync("test_SF105", New Object() {company_id, company_key, machine_id, plan_ctime, insatser, alternative_unit_recalc_factor, part_no, card_no}, Me.test_SF105OperationCompleted, userState)
        End Sub
        
        Private Sub Ontest_SF105OperationCompleted(ByVal arg As Object)
            If (Not (Me.test_SF105CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent test_SF105Completed(Me, New test_SF105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataTable is written into the request with its schema and rows. A table whose
        ''' TableName is empty cannot be serialized, and the call then throws
        ''' InvalidOperationException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_AGDA_to_object_user_import", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_AGDA_to_object_user_import(ByVal company_id As String, ByVal company_key As String, ByVal dt As System.Data.DataTable) As String
            ' In the blocking form the table is fully serialized before Invoke returns, so edits
            ' made afterwards do not reach the service.
            Dim results() As Object = Me.Invoke("fensavo_AGDA_to_object_user_import", New Object() {company_id, company_key, dt})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_AGDA_to_object_user_import(ByVal company_id As String, ByVal company_key As String, ByVal dt As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With BeginInvoke, writing the request body may happen after this call returns, so
            ' the table should not be changed until the End method has been called.
            Return Me.BeginInvoke("fensavo_AGDA_to_object_user_import", New Object() {company_id, company_key, dt}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_AGDA_to_object_user_import(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_AGDA_to_object_user_importAsync(ByVal company_id As String, ByVal company_key As String, ByVal dt As System.Data.DataTable)
            Me.fensavo_AGDA_to_object_user_importAsync(company_id, company_key, dt, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_AGDA_to_object_user_importAsync(ByVal company_id As String, ByVal company_key As String, ByVal dt As System.Data.DataTable, ByVal userState As Object)
            If (Me.fensavo_AGDA_to_object_user_importOperationCompleted Is Nothing) Then
                Me.fensavo_AGDA_to_object_user_importOperationCompleted = AddressOf Me.Onfensavo_AGDA_to_object_user_importOperationCompleted
            End If
            ' As with the Begin form, serialization of dt may happen after InvokeAsync returns.
            ' Leave the table unchanged until the Completed event fires.
            Me.InvokeAsync("fensavo_AGDA_to_object_user_import", New Object() {company_id, company_key, dt}, Me.fensavo_AGDA_to_object_user_importOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_AGDA_to_object_user_importOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_AGDA_to_object_user_importCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_AGDA_to_object_user_importCompleted(Me, New fensavo_AGDA_to_object_user_importCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single machine id besides the company id and key, and returns a plain Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sf292_should_skip_FB", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sf292_should_skip_FB(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            Dim results() As Object = Me.Invoke("sf292_should_skip_FB", New Object() {company_id, company_key, machine_id})
            ' A Nothing value in element 0 would become False through CType, the same as a real
            ' False answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginsf292_should_skip_FB(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sf292_should_skip_FB", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endsf292_should_skip_FB(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub sf292_should_skip_FBAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.sf292_should_skip_FBAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created once and reused for every call to this operation.
        ''' </summary>
        Public Overloads Sub sf292_should_skip_FBAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.sf292_should_skip_FBOperationCompleted Is Nothing) Then
                Me.sf292_should_skip_FBOperationCompleted = AddressOf Me.Onsf292_should_skip_FBOperationCompleted
            End If
            Me.InvokeAsync("sf292_should_skip_FB", New Object() {company_id, company_key, machine_id}, Me.sf292_should_skip_FBOperationCompleted, userState)
        End Sub
        
        Private Sub Onsf292_should_skip_FBOperationCompleted(ByVal arg As Object)
            If (Not (Me.sf292_should_skip_FBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sf292_should_skip_FBCompleted(Me, New sf292_should_skip_FBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute and the string sent both use the pelrobex name, which is the name the
        ''' service sees. The Begin and End methods below are named with jbm but send this same
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/pelrobex_test_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pelrobex_test_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("pelrobex_test_process_values", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Despite the jbm name, this sends the pelrobex_test_process_values operation, because
        ''' only the string decides the operation. Pair it with Endjbm_test_process_values.
        ''' </summary>
        Public Function Beginjbm_test_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pelrobex_test_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads element 0 as a DataSet, the same as the blocking pelrobex call, because it ends
        ''' that same operation.
        ''' </summary>
        Public Function Endjbm_test_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub pelrobex_test_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.pelrobex_test_process_valuesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub pelrobex_test_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.pelrobex_test_process_valuesOperationCompleted Is Nothing) Then
                ' The completion field is named after pelrobex, but the handler stored in it is
                ' Onjbm_test_process_valuesOperationCompleted, which raises the pelrobex Completed
                ' event.
                Me.pelrobex_test_process_valuesOperationCompleted = AddressOf Me.Onjbm_test_process_valuesOperationCompleted
            End If
            Me.InvokeAsync("pelrobex_test_process_values", New Object() {company_id, company_key, machine_id}, Me.pelrobex_test_process_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Tests and raises the pelrobex event despite its jbm name, so subscribers attach to
        ''' pelrobex_test_process_valuesCompleted.
        ''' </summary>
        Private Sub Onjbm_test_process_valuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pelrobex_test_process_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pelrobex_test_process_valuesCompleted(Me, New pelrobex_test_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' employee_number is sent as a String, so any leading zeros or formatting reach the
        ''' service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/test_fensavo_relog_employee", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function test_fensavo_relog_employee(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String) As String
            Dim results() As Object = Me.Invoke("test_fensavo_relog_employee", New Object() {company_id, company_key, employee_number})
            ' A Nothing result stays Nothing through CType to String, so callers should allow for
            ' a null reply as well as an empty one.
            Return CType(results(0),String)
        End Function
        
        Public Function Begintest_fensavo_relog_employee(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("test_fensavo_relog_employee", New Object() {company_id, company_key, employee_number}, callback, asyncState)
        End Function
        
        Public Function Endtest_fensavo_relog_employee(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub test_fensavo_relog_employeeAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String)
            Me.test_fensavo_relog_employeeAsync(company_id, company_key, employee_number, Nothing)
        End Sub
        
        Public Overloads Sub test_fensavo_relog_employeeAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal userState As Object)
            If (Me.test_fensavo_relog_employeeOperationCompleted Is Nothing) Then
                Me.test_fensavo_relog_employeeOperationCompleted = AddressOf Me.Ontest_fensavo_relog_employeeOperationCompleted
            End If
            ' Three strings are sent under this operation's own name. userState comes back in the
            ' typed event args.
            Me.InvokeAsync("test_fensavo_relog_employee", New Object() {company_id, company_key, employee_number}, Me.test_fensavo_relog_employeeOperationCompleted, userState)
        End Sub
        
        Private Sub Ontest_fensavo_relog_employeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.test_fensavo_relog_employeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent test_fensavo_relog_employeeCompleted(Me, New test_fensavo_relog_employeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a tool id with the company id and key under the pelrobex_test_ws action, and reads
        ''' a Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/pelrobex_test_ws", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pelrobex_test_ws(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            Dim results() As Object = Me.Invoke("pelrobex_test_ws", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the pelrobex_test_ws operation even though the method is named with jbm. Pair it
        ''' with Endjbm_test_ws.
        ''' </summary>
        Public Function Beginjbm_test_ws(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pelrobex_test_ws", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the pelrobex_test_ws call. A Nothing value would come back as False through CType.
        ''' </summary>
        Public Function Endjbm_test_ws(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub pelrobex_test_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.pelrobex_test_wsAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub pelrobex_test_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The field is named after pelrobex, but the delegate stored in it is built from
            ' Onjbm_test_wsOperationCompleted.
            If (Me.pelrobex_test_wsOperationCompleted Is Nothing) Then
                Me.pelrobex_test_wsOperationCompleted = AddressOf Me.Onjbm_test_wsOperationCompleted
            End If
            ' Like the other Async forms, this returns at once. The stored delegate is posted back
            ' through the synchronization context captured here.
            Me.InvokeAsync("pelrobex_test_ws", New Object() {company_id, company_key, tool_id}, Me.pelrobex_test_wsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
