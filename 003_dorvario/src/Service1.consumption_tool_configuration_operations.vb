' Wraps a set of remote SOAP operations on Service1 as local calls: consumption tool
' configurations, single tools, supplier lists, stepping to the next or previous tool position,
' and the current shift code and shift start for a machine. Each operation comes in up to four
' shapes: a blocking call, a Begin/End pair, and Async overloads that report back through a
' completion delegate. Every shape packs its arguments into an Object array in signature order and
' passes it, with the operation name, to the inherited SoapHttpClientProtocol methods, which send
' a wrapped literal request and return a result array whose slot 0 is read. Every operation takes
' company_id and company_key as its first two arguments, and both are sent as ordinary parameters
' with each request. The Async overloads share per-operation delegate fields that are filled on
' first use and reused afterwards, and each Begin call must be paired with the matching End call
' on the IAsyncResult it returned.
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
        ''' Completion callback shaped like the other On...OperationCompleted handlers here: it
        ''' receives the outcome of an asynchronous SOAP exchange as an Object and forwards it to
        ''' subscribers of fensavo_get_consumption_tool_info_by_idCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_info_by_idOperationCompleted(ByVal arg As Object)
            ' fensavo_get_consumption_tool_info_by_idCompletedEvent is the backing delegate VB
            ' generates for the Completed event. Testing it for Nothing skips building event args
            ' when nobody listens, so a failed call with no subscriber ends here without any
            ' exception reaching the caller.
            If (Not (Me.fensavo_get_consumption_tool_info_by_idCompletedEvent) Is Nothing) Then
                ' This is a reference cast. arg arrives typed as Object, which is the form in
                ' which a SendOrPostCallback delivers it, and any value other than
                ' InvokeCompletedEventArgs would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed straight across. A subscriber
                ' therefore tells success from failure by the Error and Cancelled values, and
                ' matches the reply to its request by UserState.
                RaiseEvent fensavo_get_consumption_tool_info_by_idCompleted(Me, New fensavo_get_consumption_tool_info_by_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds this method to the SOAP action named in the attribute. Literal use with Wrapped
        ''' parameters means the request body is one element named after the operation in the
        ''' service namespace, with the five parameters as child elements in declaration order, so
        ''' renaming or reordering parameters changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_configurations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_configurations(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' identical to the method name. The call blocks until the response arrives and throws
            ' on SOAP faults or transport errors instead of returning. The array follows the
            ' signature: company_id, company_key, pos, part_no, op_number, with op_number boxed as
            ' an Integer and sent as an int element.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_configurations", New Object() {company_id, company_key, pos, part_no, op_number})
            ' Slot 0 holds the deserialized return value. For a DataSet result this cast passes
            ' Nothing through unchanged, so callers must be ready for Nothing as well as for a
            ' DataSet that holds no rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback, if one is
        ''' given, runs when the exchange ends, and asyncState is exposed on the returned
        ''' IAsyncResult so the callback can recover its context.
        ''' </summary>
        Public Function Beginfensavo_get_consumption_tool_configurations(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_consumption_tool_configurations", New Object() {company_id, company_key, pos, part_no, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call. EndInvoke waits if the call
        ''' is still running and rethrows any fault or transport failure here, so an error in an
        ''' asynchronous call only appears when End is called.
        ''' </summary>
        Public Function Endfensavo_get_consumption_tool_configurations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves the completion event unable to tell concurrent calls
        ''' of this operation apart. Use the other overload with a distinct state object when
        ''' several calls may be outstanding.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_configurationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_get_consumption_tool_configurationsAsync(company_id, company_key, pos, part_no, op_number, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_consumption_tool_configurationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and cached in this field, so later
            ' Async calls of this operation reuse one delegate instead of allocating a new one
            ' each time. The check takes no lock, so a concurrent first call could assign the
            ' field twice, each time pointing at the same handler.
            If (Me.fensavo_get_consumption_tool_configurationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_configurationsOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_configurationsOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context. When started from a UI
            ' thread, the completion delegate therefore runs back on that thread, and userState
            ' travels unchanged to the completion args.
            Me.InvokeAsync("fensavo_get_consumption_tool_configurations", New Object() {company_id, company_key, pos, part_no, op_number}, Me.fensavo_get_consumption_tool_configurationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome in the same way as the info-by-id handler above, but for the
        ''' configurations operation. Its args object receives the raw Results array, whose slot 0
        ''' is the DataSet.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_configurationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_consumption_tool_configurationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_consumption_tool_configurationsCompleted(Me, New fensavo_get_consumption_tool_configurationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five values as fensavo_get_consumption_tool_configurations plus p_order
        ''' as a sixth and last child element. It uses the same request namespace but its own SOAP
        ''' action, so the server runs a separate routine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_configuration_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_configuration_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As String) As System.Data.DataSet
            ' Array order is positional. Swapping pos and part_no here would send each value under
            ' the other's element name with no compile-time or run-time complaint, because both
            ' are String.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_configuration_by_p_order", New Object() {company_id, company_key, pos, part_no, op_number, p_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_consumption_tool_configuration_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState follow all six operation arguments and are not part of the
            ' array, so neither is ever sent to the server.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_configuration_by_p_order", New Object() {company_id, company_key, pos, part_no, op_number, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_consumption_tool_configuration_by_p_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Only slot 0 is read, since this operation declares no ByRef parameters that would
            ' fill further slots of the result array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_consumption_tool_configuration_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As String)
            Me.fensavo_get_consumption_tool_configuration_by_p_orderAsync(company_id, company_key, pos, part_no, op_number, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the configurations overload above, with p_order passed between op_number
        ''' and userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_configuration_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal pos As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted
            End If
            ' The delegate field is named after this operation and points at this operation's
            ' handler. Pointing it at another operation's handler would raise the wrong Completed
            ' event with args built from this operation's results.
            Me.InvokeAsync("fensavo_get_consumption_tool_configuration_by_p_order", New Object() {company_id, company_key, pos, part_no, op_number, p_order}, Me.fensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted(ByVal arg As Object)
            ' As in every handler here, the outcome is dropped when the Completed event has no
            ' subscribers.
            If (Not (Me.fensavo_get_consumption_tool_configuration_by_p_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_consumption_tool_configuration_by_p_orderCompleted(Me, New fensavo_get_consumption_tool_configuration_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one tool by the string strTool_id. There are only three inputs, the two company
        ''' values and the id, so the wrapped request has exactly three child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_eTouch_get_single_consumption_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_get_single_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String) As System.Data.DataSet
            ' A server fault arrives from this line as a SoapException and a network failure as a
            ' WebException, before the cast below ever runs.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_get_single_consumption_tool", New Object() {company_id, company_key, strTool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_eTouch_get_single_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' No work is done on the calling thread beyond sending the request; pair the result
            ' with Endfensavo_eTouch_get_single_consumption_tool, not with the End method of
            ' another operation.
            Return Me.BeginInvoke("fensavo_eTouch_get_single_consumption_tool", New Object() {company_id, company_key, strTool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_eTouch_get_single_consumption_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_get_single_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String)
            Me.fensavo_eTouch_get_single_consumption_toolAsync(company_id, company_key, strTool_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four-argument overload is the real entry point; the three-argument one above only
        ''' forwards to it with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_eTouch_get_single_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal userState As Object)
            If (Me.fensavo_eTouch_get_single_consumption_toolOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_get_single_consumption_toolOperationCompleted = AddressOf Me.Onfensavo_eTouch_get_single_consumption_toolOperationCompleted
            End If
            Me.InvokeAsync("fensavo_eTouch_get_single_consumption_tool", New Object() {company_id, company_key, strTool_id}, Me.fensavo_eTouch_get_single_consumption_toolOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_eTouch_get_single_consumption_toolOperationCompleted(ByVal arg As Object)
            ' The handler builds its own args type,
            ' fensavo_eTouch_get_single_consumption_toolCompletedEventArgs, so subscribers of
            ' different operations never receive each other's results, even though all the
            ' handlers share one shape.
            If (Not (Me.fensavo_eTouch_get_single_consumption_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_get_single_consumption_toolCompleted(Me, New fensavo_eTouch_get_single_consumption_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Supplier lookup by supplier_id. Apart from its operation name and SOAP action, it
        ''' follows exactly the same flow as the single-tool call above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_eTouch_get_Monitor_supplier", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_get_Monitor_supplier(ByVal company_id As String, ByVal company_key As String, ByVal supplier_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_eTouch_get_Monitor_supplier", New Object() {company_id, company_key, supplier_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_eTouch_get_Monitor_supplier(ByVal company_id As String, ByVal company_key As String, ByVal supplier_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_eTouch_get_Monitor_supplier", New Object() {company_id, company_key, supplier_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_eTouch_get_Monitor_supplier(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows here any exception recorded while the request ran in the
            ' background.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_get_Monitor_supplierAsync(ByVal company_id As String, ByVal company_key As String, ByVal supplier_id As String)
            Me.fensavo_eTouch_get_Monitor_supplierAsync(company_id, company_key, supplier_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_eTouch_get_Monitor_supplierAsync(ByVal company_id As String, ByVal company_key As String, ByVal supplier_id As String, ByVal userState As Object)
            ' The cached delegate is shared by every later Async call of the supplier operation on
            ' this proxy instance.
            If (Me.fensavo_eTouch_get_Monitor_supplierOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_get_Monitor_supplierOperationCompleted = AddressOf Me.Onfensavo_eTouch_get_Monitor_supplierOperationCompleted
            End If
            Me.InvokeAsync("fensavo_eTouch_get_Monitor_supplier", New Object() {company_id, company_key, supplier_id}, Me.fensavo_eTouch_get_Monitor_supplierOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_eTouch_get_Monitor_supplierOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_eTouch_get_Monitor_supplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_get_Monitor_supplierCompleted(Me, New fensavo_eTouch_get_Monitor_supplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The next-position and previous-position operations take the same four inputs,
        ''' current_tool_position and p_order after the company values. They differ only in
        ''' operation name and SOAP action, and both return a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_eTouch_get_next_consumption_tool_position", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_get_next_consumption_tool_position(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String) As System.Data.DataSet
            ' For example, company_id "C1", company_key "K1", current_tool_position "3" and
            ' p_order "PO7" become a four-element array in that order, and so four child elements
            ' of the wrapped request. Any meaning of "next" is decided by the server.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_get_next_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_eTouch_get_next_consumption_tool_position(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_eTouch_get_next_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_eTouch_get_next_consumption_tool_position(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_get_next_consumption_tool_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String)
            Me.fensavo_eTouch_get_next_consumption_tool_positionAsync(company_id, company_key, current_tool_position, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_eTouch_get_next_consumption_tool_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_eTouch_get_next_consumption_tool_positionOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_get_next_consumption_tool_positionOperationCompleted = AddressOf Me.Onfensavo_eTouch_get_next_consumption_tool_positionOperationCompleted
            End If
            ' userState is not sent to the server; it is kept locally and handed back to the
            ' completion delegate alongside the Results array.
            Me.InvokeAsync("fensavo_eTouch_get_next_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order}, Me.fensavo_eTouch_get_next_consumption_tool_positionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_eTouch_get_next_consumption_tool_positionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_eTouch_get_next_consumption_tool_positionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_get_next_consumption_tool_positionCompleted(Me, New fensavo_eTouch_get_next_consumption_tool_positionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split over two lines with &amp; _. The joined value is a constant
        ''' expression, which attribute arguments require, so it must stay built from literals only,
        ''' and the whole string must match the action the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_eTouch_get_previous_consumption_tool_positi"& _ 
            "on", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_get_previous_consumption_tool_position(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String) As System.Data.DataSet
            ' The operation name is written whole here, unlike the split attribute string, and
            ' must equal the method name exactly for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_get_previous_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_eTouch_get_previous_consumption_tool_position(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_eTouch_get_previous_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_eTouch_get_previous_consumption_tool_position(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_eTouch_get_previous_consumption_tool_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String)
            Me.fensavo_eTouch_get_previous_consumption_tool_positionAsync(company_id, company_key, current_tool_position, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_eTouch_get_previous_consumption_tool_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal current_tool_position As String, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted = AddressOf Me.Onfensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted
            End If
            ' Same four positional arguments as the synchronous and Begin forms; keeping the three
            ' arrays identical keeps all shapes of the operation sending the same request.
            Me.InvokeAsync("fensavo_eTouch_get_previous_consumption_tool_position", New Object() {company_id, company_key, current_tool_position, p_order}, Me.fensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted(ByVal arg As Object)
            ' Raising the event only after the null check means a handler added after the call
            ' started still receives the result, as long as it is attached before completion.
            If (Not (Me.fensavo_eTouch_get_previous_consumption_tool_positionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_eTouch_get_previous_consumption_tool_positionCompleted(Me, New fensavo_eTouch_get_previous_consumption_tool_positionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two company values, so the request carries no filter of its own. The
        ''' trailing 3_0_A is part of the method name, the operation name and the delegate field
        ''' name alike, and must be kept the same in all of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_suppliers_searchable_3"& _ 
            "_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_suppliers_searchable_3_0_A(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has only two elements because the operation declares only two parameters;
            ' the serializer maps array entries to parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_suppliers_searchable_3_0_A", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_consumption_tool_suppliers_searchable_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_consumption_tool_suppliers_searchable_3_0_A", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_consumption_tool_suppliers_searchable_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_consumption_tool_suppliers_searchable_3_0_AAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_consumption_tool_suppliers_searchable_3_0_AAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_consumption_tool_suppliers_searchable_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Like every Async method here, this touches only its own delegate field, so starting
            ' one operation never changes the completion routing of another.
            If (Me.fensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_consumption_tool_suppliers_searchable_3_0_A", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompleted(Me, New fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same inputs as fensavo_eTouch_get_single_consumption_tool but is bound to a
        ''' different SOAP action. The client treats the two as separate operations, and the one a
        ''' caller picks decides which server routine runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_by_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_by_id(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_by_id", New Object() {company_id, company_key, strTool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_consumption_tool_by_id(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_consumption_tool_by_id", New Object() {company_id, company_key, strTool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_consumption_tool_by_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_consumption_tool_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String)
            Me.fensavo_get_consumption_tool_by_idAsync(company_id, company_key, strTool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_consumption_tool_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal userState As Object)
            If (Me.fensavo_get_consumption_tool_by_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_by_idOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_by_idOperationCompleted
            End If
            ' The id is sent as given; no trimming or validation happens on the client side before
            ' InvokeAsync.
            Me.InvokeAsync("fensavo_get_consumption_tool_by_id", New Object() {company_id, company_key, strTool_id}, Me.fensavo_get_consumption_tool_by_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_consumption_tool_by_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_consumption_tool_by_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_consumption_tool_by_idCompleted(Me, New fensavo_get_consumption_tool_by_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the DataSet operations, this one returns a single String, the shift code for
        ''' machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_shift_code_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_shift_code_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            Dim results() As Object = Me.Invoke("fensavo_get_current_shift_code_by_machine", New Object() {company_id, company_key, machine_id})
            ' Under Option Strict Off, CType to String on an Object uses VB's string conversion. A
            ' Nothing slot yields Nothing, so an absent shift code reaches callers as Nothing
            ' rather than as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_current_shift_code_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_current_shift_code_by_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_current_shift_code_by_machine(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same String conversion to the array EndInvoke returns, so both shapes
            ' give the same result for the same reply.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_current_shift_code_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_current_shift_code_by_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_current_shift_code_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_current_shift_code_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_shift_code_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_current_shift_code_by_machineOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_current_shift_code_by_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_current_shift_code_by_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_current_shift_code_by_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_current_shift_code_by_machineCompletedEvent) Is Nothing) Then
                ' The Results array handed on here carries the String in slot 0 instead of a
                ' DataSet; the args type built below is the one specific to the shift-code
                ' operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_current_shift_code_by_machineCompleted(Me, New fensavo_get_current_shift_code_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the start of the current shift for machine_id as a Date, which the XML
        ''' serializer reads from a dateTime element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_shift_start_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_shift_start_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Date
            Dim results() As Object = Me.Invoke("fensavo_get_current_shift_start_by_machine", New Object() {company_id, company_key, machine_id})
            ' CType to Date here is a VB conversion, not a plain unboxing. A boxed DateTime passes
            ' through, but a Nothing slot becomes Date.MinValue instead of throwing, so callers
            ' cannot tell that default from a real value by type alone.
            Return CType(results(0),Date)
        End Function
        
        Public Function Beginfensavo_get_current_shift_start_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_current_shift_start_by_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_current_shift_start_by_machine(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same Date conversion to the EndInvoke result, including the Nothing to
            ' Date.MinValue case.
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub fensavo_get_current_shift_start_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState, like the other short Async overloads.
            Me.fensavo_get_current_shift_start_by_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_current_shift_start_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' As with the other operations, the completion delegate is cached in its field on
            ' first use.
            If (Me.fensavo_get_current_shift_start_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_shift_start_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_current_shift_start_by_machineOperationCompleted
            End If
            ' Unlike the synchronous and Begin/End forms, this method hands back nothing directly.
            ' The Date result comes back only through the completion delegate, inside the Results
            ' array of the InvokeCompletedEventArgs, together with userState.
            Me.InvokeAsync("fensavo_get_current_shift_start_by_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_current_shift_start_by_machineOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
