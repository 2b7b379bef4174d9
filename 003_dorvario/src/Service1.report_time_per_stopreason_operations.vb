' Client-side wrappers for SOAP report operations. Each operation sends its filter arguments and
' gets back a System.Data.DataSet. Most operations come in the same four shapes. A blocking method
' calls Invoke and casts the first result. A Begin/End pair wraps BeginInvoke and EndInvoke. An
' event-based Async pair calls InvokeAsync and routes completion through a private handler that
' raises a Completed event. The string passed to Invoke, BeginInvoke or InvokeAsync is how the
' base protocol finds the SOAP-attributed method in this class. That lookup supplies the method's
' serialization metadata, so the string must match that method's name exactly. The object array
' must follow the order of that method's parameters.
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
    ''' Convenience overload that forwards its six arguments and passes Nothing as userState. Every
    ''' call made through it reports Nothing as its UserState, so a Completed handler cannot tell
    ''' two such overlapping calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_time_per_stopreason_listAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once. A result or a fault comes back only
    ''' through the fensavo_report_time_per_stopreason_listCompleted event. While calls are running
    ''' at the same time, each non-Nothing userState must be distinct, or InvokeAsync throws. The
    ''' userState value is also the key for cancelling one call through CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in the field, so later calls
        ' reuse one delegate instead of building a new one each time. Any call path that reads the
        ' field before this check must expect it to be Nothing.
        If (Me.fensavo_report_time_per_stopreason_listOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_listOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_listOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. The cached delegate then runs
        ' on that context, for example the UI thread of a forms application, when the call ends.
        ' The string must match the name of the SOAP method in this class whose six parameters
        ' line up with this array.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridge from the base protocol's untyped completion callback to the typed event. It receives
    ''' the InvokeCompletedEventArgs as Object and repackages its results, error, cancelled flag and
    ''' user state.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_listOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing when no handler is attached. In that case the
        ' response, including any fault in Error, is dropped without being raised anywhere.
        If (Not (Me.fensavo_report_time_per_stopreason_listCompletedEvent) Is Nothing) Then
            ' The base protocol always passes an InvokeCompletedEventArgs here, so the cast does
            ' not fail for callbacks it schedules.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over, not just element 0. The event args class
            ' decides how the DataSet is read from it. A server fault or transport failure arrives
            ' in Error rather than as a thrown exception.
            RaiseEvent fensavo_report_time_per_stopreason_listCompleted(Me, New fensavo_report_time_per_stopreason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first attribute argument is the SOAPAction header value sent with the request. Literal
    ''' use with Wrapped style puts all fourteen arguments inside one element named after the
    ''' operation, in the request namespace. Changing either namespace breaks the match with the
    ''' server's WSDL.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list_2_6_H" & _ 
        "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives or the request times out. Array
        ' positions map onto the fourteen parameters in declaration order: index 0 is company_id,
        ' index 11 is shift_to, and indexes 12 and 13 are start_date and stop_date. SOAP faults
        ' surface here as exceptions.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' Element 0 holds the deserialized return value. CType yields Nothing if the response
        ' carried no DataSet, and throws InvalidCastException if it carried some other type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request as the blocking method without waiting. callback runs when the call
    ''' finishes, and asyncState is returned unchanged through the IAsyncResult.AsyncState property.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. The IAsyncResult must later be passed to the matching End method, or
        ' the response and any exception it holds are never observed.
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by the matching Begin method. If the call has not finished yet,
    ''' this blocks until it does.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list_2_6_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any exception raised during the call, so faults from the Begin call
        ' surface here, not in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same first-element cast as the blocking method. A missing DataSet in the response gives
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards all fourteen arguments with a Nothing userState. Completed handlers therefore
    ''' cannot tell overlapping calls made through this overload apart.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_time_per_stopreason_list_2_6_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_time_per_stopreason_list_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The completion delegate for this operation is created lazily and cached, the same way as
        ' for the six-argument operation. Each operation keeps its own field, so their completions
        ' never cross.
        If (Me.fensavo_report_time_per_stopreason_list_2_6_HOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_list_2_6_HOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_2_6_HOperationCompleted
        End If
        ' Starts the fourteen-argument request without blocking. The outcome comes back only
        ' through the 2_6_H Completed event, raised on the context captured here. A userState
        ' already in use by a running call makes InvokeAsync throw.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_list_2_6_HOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the 2_6_H Completed event from the untyped callback arg. The call's results, error,
    ''' cancelled flag and user state are all carried forward.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_list_2_6_HOperationCompleted(ByVal arg As Object)
        ' With no subscribers the callback ends here, so a failed call goes unnoticed unless a
        ' handler is attached before the call starts.
        If (Not (Me.fensavo_report_time_per_stopreason_list_2_6_HCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_list_2_6_HCompleted(Me, New fensavo_report_time_per_stopreason_list_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding as 2_6_H. Only the SOAPAction suffix and the operation name
    ''' differ, and the parameter list is the same fourteen values in the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list_3_" & _ 
        "0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Synchronous call. The array order must match the fourteen parameters, since the
        ' serializer pairs array slots with parameters by position, not by name. For example,
        ' swapping zone_from (index 6) and machine_from (index 8) in the array would send each
        ' value under the other's element.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start for 3_0_C. asyncState travels with the returned IAsyncResult and is not
    ''' sent to the server.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by the 3_0_C Begin method. Exceptions from the call
    ''' are rethrown here.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without userState. It passes Nothing, so the result is reported with Nothing as
    ''' UserState.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_time_per_stopreason_list_3_0_CAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for 3_0_C. It lazily caches the completion delegate, then hands off to
    ''' InvokeAsync.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        If (Me.fensavo_report_time_per_stopreason_list_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_list_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_3_0_COperationCompleted
        End If
        ' Returns immediately. Faults and cancellation are reported through the Completed event's
        ' Error and Cancelled values, never thrown to the caller of this method.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_list_3_0_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base callback's argument into the typed 3_0_C event args and raises the event.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_list_3_0_COperationCompleted(ByVal arg As Object)
        ' Skips raising when the event has no handlers. The response is then discarded.
        If (Not (Me.fensavo_report_time_per_stopreason_list_3_0_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_list_3_0_CCompleted(Me, New fensavo_report_time_per_stopreason_list_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation extends the fourteen filter values with tool and part ranges, eighteen
    ''' arguments in all. The wrapped request element must list them in this order for the server to
    ''' bind them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list_3_" & _ 
        "0_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String) As System.Data.DataSet
        ' Indexes 0 to 13 match the earlier fourteen-argument operations. tool_id_from and
        ' tool_id_to sit at 14 and 15, and part_no_from and part_no_to at 16 and 17.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the eighteen-argument call. callback and asyncState follow the eighteen
    ''' service arguments and are not part of the request.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the 3_0_G call, blocking if needed and rethrowing any fault.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list_3_0_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards the eighteen arguments and adds Nothing as the nineteenth, userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String)
        Me.fensavo_report_time_per_stopreason_list_3_0_GAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for 3_0_G. The delegate field is filled once, then reused by every later
    ''' call.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal userState As Object)
        If (Me.fensavo_report_time_per_stopreason_list_3_0_GOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_list_3_0_GOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_3_0_GOperationCompleted
        End If
        ' Same eighteen-slot array as the blocking method. Keeping the three array literals for
        ' this operation identical is what keeps the sync, Begin and Async paths sending the same
        ' request.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to}, Me.fensavo_report_time_per_stopreason_list_3_0_GOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed completion bridge for 3_0_G. It repackages InvokeCompletedEventArgs into the
    ''' operation's own event args.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_list_3_0_GOperationCompleted(ByVal arg As Object)
        ' No handlers means the completed result and any error are dropped here.
        If (Not (Me.fensavo_report_time_per_stopreason_list_3_0_GCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_list_3_0_GCompleted(Me, New fensavo_report_time_per_stopreason_list_3_0_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Twenty-argument operation. It adds the card number range strFrom_card_no and strTo_card_no
    ''' after the part range, and the wrapped request lists all twenty in this order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list_3_" & _ 
        "0_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String) As System.Data.DataSet
        ' The card range occupies indexes 18 and 19. Everything before it has the same positions
        ' as in the 3_0_G array.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the twenty-argument call. The returned IAsyncResult must be passed to the
    ''' 3_0_H End method.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the 3_0_H call. Exceptions raised while the call ran come out here.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list_3_0_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without userState. It forwards twenty arguments plus Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String)
        Me.fensavo_report_time_per_stopreason_list_3_0_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for 3_0_H. It caches its own completion delegate on first use.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal userState As Object)
        If (Me.fensavo_report_time_per_stopreason_list_3_0_HOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_list_3_0_HOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_3_0_HOperationCompleted
        End If
        ' Starts the request and returns at once. The twenty values must stay in the same order as
        ' in the blocking method's array.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, Me.fensavo_report_time_per_stopreason_list_3_0_HOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed 3_0_H Completed event from the base protocol's callback argument.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_list_3_0_HOperationCompleted(ByVal arg As Object)
        ' Handlers must be attached before the call finishes, or this check drops the result.
        If (Not (Me.fensavo_report_time_per_stopreason_list_3_0_HCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_list_3_0_HCompleted(Me, New fensavo_report_time_per_stopreason_list_3_0_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same twenty-parameter shape as 3_0_H. Only the SOAPAction suffix and the operation name
    ''' differ, so the two must not be confused when one is copied from the other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list_3_" & _ 
        "0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String) As System.Data.DataSet
        ' Synchronous twenty-argument call. Index 12 is start_date, index 13 is stop_date, and
        ' indexes 18 and 19 carry the card range.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the 3_0_N call. callback runs on a worker thread, not on a captured context.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a 3_0_N Begin call and rethrows any fault.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards twenty arguments with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String)
        Me.fensavo_report_time_per_stopreason_list_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for 3_0_N. It uses its own cached completion delegate.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal userState As Object)
        If (Me.fensavo_report_time_per_stopreason_list_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_list_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_3_0_NOperationCompleted
        End If
        ' Completion is posted back through the context captured by InvokeAsync. A second running
        ' call with the same non-Nothing userState makes this throw.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_list_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, Me.fensavo_report_time_per_stopreason_list_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed completion bridge for 3_0_N.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_list_3_0_NOperationCompleted(ByVal arg As Object)
        ' Results are raised only when a handler exists. Otherwise they are discarded.
        If (Not (Me.fensavo_report_time_per_stopreason_list_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_list_3_0_NCompleted(Me, New fensavo_report_time_per_stopreason_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Graph variant with the fourteen filter values. Unlike the list operations, start_date and
    ''' stop_date are declared as String, so they are sent as plain text. The caller therefore
    ''' controls their format.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_graph_15_" & _ 
        "2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_graph_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Indexes 12 and 13 hold the date strings. Nothing in this method checks or parses them
        ' before they are sent.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_graph_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the graph call with string dates. callback and asyncState are not sent.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_graph_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_graph_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the 15_2_15 graph call and rethrows any fault raised during it.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_graph_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards fourteen arguments, the last two being date strings, with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_time_per_stopreason_graph_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start for the 15_2_15 graph. It caches the completion delegate on first use.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreason_graph_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        If (Me.fensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted
        End If
        ' Returns immediately. The outcome arrives only through the 15_2_15 Completed event.
        Me.InvokeAsync("fensavo_report_time_per_stopreason_graph_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed completion bridge for the 15_2_15 graph call.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted(ByVal arg As Object)
        ' With no handlers attached, the completed result is dropped.
        If (Not (Me.fensavo_report_time_per_stopreason_graph_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_time_per_stopreason_graph_15_2_15Completed(Me, New fensavo_report_time_per_stopreason_graph_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Graph variant that takes start_date and stop_date as Date, matching the list operations
    ''' rather than 15_2_15. Values are serialized in XML dateTime form instead of passed through as
    ''' text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_graph_3_" & _ 
        "0_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_graph_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Blocking call with fourteen arguments. Position order matches the other
        ' fourteen-argument operations, with both dates at indexes 12 and 13, and results(0) is
        ' cast to a DataSet in the same way.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_graph_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
