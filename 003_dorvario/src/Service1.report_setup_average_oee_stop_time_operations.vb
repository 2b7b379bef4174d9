' Client-side SOAP proxy calls for a set of report operations, each of which returns a
' System.Data.DataSet built from the response. Most operations come in three calling styles: a
' blocking call, a Begin/End pair and an event-based Async form with a completion event. Each
' style packs its arguments into an Object array in declared order and passes it, with the
' operation name, to the inherited Invoke, BeginInvoke or InvokeAsync. The base class uses that
' name to find the attributed method that defines the wrapped literal message, and the first
' element of the result array is cast back to DataSet. The Async forms share one lazily created
' completion delegate per operation, whose handler turns the base class's InvokeCompletedEventArgs
' into operation-specific event args.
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
    ''' Starts the _K operation without blocking the caller; the result is delivered later through
    ''' the _KCompleted event. The userState object is handed back in the completion args, so a
    ''' handler can tell concurrent calls apart, and it is also the key that CancelAsync(userState)
    ''' uses to cancel this call. shift_from and shift_to are Integers here and are boxed into the
    ''' argument array, so they are serialized as integers and not as text.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and then cached in the field,
        ' so every later call reuses the same instance. If it stayed Nothing, InvokeAsync would
        ' have no callback and the completion event could never fire.
        If (Me.fensavo_report_setup_average_time_3_0_KOperationCompleted Is Nothing) Then
            ' AddressOf binds the delegate to this proxy instance, so completions are routed to
            ' this object's handler and its subscribers only.
            Me.fensavo_report_setup_average_time_3_0_KOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_3_0_KOperationCompleted
        End If
        ' The operation name must match a method of this class that carries
        ' SoapDocumentMethodAttribute, because the base class builds the message from that
        ' method's signature. Array positions map one-to-one to that method's parameters, so the
        ' 15 values must stay in this order. For example, swapping start_date and stop_date here
        ' would silently send them in each other's elements.
        Me.InvokeAsync("fensavo_report_setup_average_time_3_0_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, Me.fensavo_report_setup_average_time_3_0_KOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished InvokeAsync call of the _K operation, whether it succeeded,
    ''' failed or was cancelled. arg is the InvokeCompletedEventArgs that the base class builds from
    ''' the outcome.
    ''' </summary>
    Private Sub Onfensavo_report_setup_average_time_3_0_KOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the event is Nothing while no handler is attached. In that
        ' case the outcome is dropped, including any error, so callers must subscribe before the
        ' call completes.
        If (Not (Me.fensavo_report_setup_average_time_3_0_KCompletedEvent) Is Nothing) Then
            ' The cast is narrowing; it succeeds because the base class always supplies
            ' InvokeCompletedEventArgs to this callback, and anything else would throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A SOAP fault
            ' or transport failure arrives here as Error instead of being thrown on the caller's
            ' thread.
            RaiseEvent fensavo_report_setup_average_time_3_0_KCompleted(Me, New fensavo_report_setup_average_time_3_0_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With Wrapped style and Literal use, the request body is one element named after the
    ''' operation, with a child element for each parameter named exactly as the parameter. Renaming
    ''' a parameter or changing its type therefore changes the message sent. The first argument is
    ''' the SOAPAction value sent with the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_3_0_M", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_average_time_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String) As System.Data.DataSet
        ' Invoke blocks until the response arrives. A SOAP fault surfaces as a SoapException and a
        ' network failure as a WebException. The 19 values must follow the parameter order above:
        ' identity, five from/to ranges, the two dates, username, then the setup-type and
        ' stop-reason ranges.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason})
        ' results(0) holds the deserialized return value. If the response carries no result
        ' element it is Nothing, and the method then returns Nothing instead of an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the _M call and returns at once. callback runs when the response is ready, and
    ''' asyncState can be read back from IAsyncResult.AsyncState. The IAsyncResult returned here is
    ''' the handle Endfensavo_report_setup_average_time_3_0_M needs.
    ''' </summary>
    Public Function Beginfensavo_report_setup_average_time_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No SOAP attribute is needed on this method because BeginInvoke finds the message layout
        ' by the operation name, which must match the attributed method above.
        Return Me.BeginInvoke("fensavo_report_setup_average_time_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by the matching Begin method. It blocks if the response has not
    ''' arrived yet and rethrows any fault or transport exception from the call.
    ''' </summary>
    Public Function Endfensavo_report_setup_average_time_3_0_M(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Passing an IAsyncResult from a different proxy method or proxy instance fails here, so
        ' always pair this with its own Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unwrapping as the blocking call: element 0 is the return value, cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that forwards with userState Nothing, for callers that run one _M call
    ''' at a time and need no state in the completion args.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String)
        ' Nothing is passed as the last argument, which selects the userState overload below.
        Me.fensavo_report_setup_average_time_3_0_MAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of _M. It follows the same steps as the _K Async method but sends the
    ''' 19-value argument list, including the setup-type and stop-reason ranges.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal userState As Object)
        ' The delegate is cached per operation, so _M completions never go through the _K handler
        ' and the other way round.
        If (Me.fensavo_report_setup_average_time_3_0_MOperationCompleted Is Nothing) Then
            ' Assigned only once for the lifetime of this proxy instance.
            Me.fensavo_report_setup_average_time_3_0_MOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_3_0_MOperationCompleted
        End If
        ' The argument list must stay identical to the one in the blocking _M call. If the two
        ' differ, the async and sync forms would send different messages for the same inputs.
        Me.InvokeAsync("fensavo_report_setup_average_time_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason}, Me.fensavo_report_setup_average_time_3_0_MOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion data for _M into the operation-specific args and raises
    ''' _MCompleted.
    ''' </summary>
    Private Sub Onfensavo_report_setup_average_time_3_0_MOperationCompleted(ByVal arg As Object)
        ' Without subscribers, a completed _M result or error is discarded.
        If (Not (Me.fensavo_report_setup_average_time_3_0_MCompletedEvent) Is Nothing) Then
            ' Narrowing cast of the callback argument; the base class supplies this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed on unchanged, so reading the DataSet from the event args
            ' depends on element 0, as in the blocking call.
            RaiseEvent fensavo_report_setup_average_time_3_0_MCompleted(Me, New fensavo_report_setup_average_time_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares the wire format for the _N operation. It is the _M parameter list with
    ''' strOrder_by_criteria added at the end, so it becomes one more child element of the wrapped
    ''' request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_average_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String) As System.Data.DataSet
        ' Twenty values: the 19 from the _M call in the same order, followed by
        ' strOrder_by_criteria. The string is sent as given and is not checked on the client.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria})
        ' Returns the deserialized DataSet, or Nothing if the response carries no result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of _N. callback and asyncState are not sent to the server; they stay with
    ''' the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_report_setup_average_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name and argument order must match the attributed _N method for the message to be
        ' built correctly.
        Return Me.BeginInvoke("fensavo_report_setup_average_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and unwraps the _N result; exceptions raised during the call are rethrown here.
    ''' </summary>
    Public Function Endfensavo_report_setup_average_time_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The IAsyncResult must be the one returned by
        ' Beginfensavo_report_setup_average_time_3_0_N.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is cast to DataSet in the same way as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String)
        ' Argument order is kept exactly, so strOrder_by_criteria still lands in position 20.
        Me.fensavo_report_setup_average_time_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of _N; completion is reported through _NCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal userState As Object)
        ' Lazy, one-time creation of the _N completion delegate.
        If (Me.fensavo_report_setup_average_time_3_0_NOperationCompleted Is Nothing) Then
            ' Binds the delegate to this instance's _N handler.
            Me.fensavo_report_setup_average_time_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_3_0_NOperationCompleted
        End If
        ' The same 20-element array as the blocking _N call, plus the caller's userState for
        ' matching completions.
        Me.InvokeAsync("fensavo_report_setup_average_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, Me.fensavo_report_setup_average_time_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised once for each finished _N Async call.
    ''' </summary>
    Private Sub Onfensavo_report_setup_average_time_3_0_NOperationCompleted(ByVal arg As Object)
        ' The outcome of _N is dropped unless a handler is attached.
        If (Not (Me.fensavo_report_setup_average_time_3_0_NCompletedEvent) Is Nothing) Then
            ' The callback argument is always the base class's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through for the handler to inspect before
            ' it reads the result.
            RaiseEvent fensavo_report_setup_average_time_3_0_NCompleted(Me, New fensavo_report_setup_average_time_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _N_2 has the same parameters as _N but is a separate server operation with its own element
    ''' name and SOAPAction. Choosing between them changes which server operation runs, not the
    ''' message shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_3_0_N_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_average_time_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String) As System.Data.DataSet
        ' The argument order is identical to _N; only the operation name differs.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria})
        ' Returns element 0 as a DataSet, or Nothing when the response carries no result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts _N_2 without blocking; pair it with Endfensavo_report_setup_average_time_3_0_N_2.
    ''' </summary>
    Public Function Beginfensavo_report_setup_average_time_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string selects the attributed _N_2 method for message construction.
        Return Me.BeginInvoke("fensavo_report_setup_average_time_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until _N_2 completes and rethrows any exception from the call.
    ''' </summary>
    Public Function Endfensavo_report_setup_average_time_3_0_N_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The asyncResult must come from the _N_2 Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast of the return value as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Shorthand that passes Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String)
        ' Delegates to the full overload below without changing any argument.
        Me.fensavo_report_setup_average_time_3_0_N_2Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of _N_2; the result is delivered through _N_2Completed.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal userState As Object)
        ' The delegate field is set only on first use and then reused.
        If (Me.fensavo_report_setup_average_time_3_0_N_2OperationCompleted Is Nothing) Then
            ' Points the cached delegate at the _N_2 handler of this instance.
            Me.fensavo_report_setup_average_time_3_0_N_2OperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_3_0_N_2OperationCompleted
        End If
        ' Sends the 20-element array in the same order as the blocking _N_2 call.
        Me.InvokeAsync("fensavo_report_setup_average_time_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, Me.fensavo_report_setup_average_time_3_0_N_2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for _N_2 Async calls.
    ''' </summary>
    Private Sub Onfensavo_report_setup_average_time_3_0_N_2OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, both results and errors are discarded.
        If (Not (Me.fensavo_report_setup_average_time_3_0_N_2CompletedEvent) Is Nothing) Then
            ' The narrowing cast works because the base class always supplies
            ' InvokeCompletedEventArgs to this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base-class fields are copied into the _N_2 event args and the event is raised on
            ' this proxy.
            RaiseEvent fensavo_report_setup_average_time_3_0_N_2Completed(Me, New fensavo_report_setup_average_time_3_0_N_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _R has the same 20-parameter layout as _N and _N_2, under its own operation name and
    ''' SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_average_time_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String) As System.Data.DataSet
        ' Argument positions match the _R signature, with strOrder_by_criteria last.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_3_0_R", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria})
        ' Casts the returned value to DataSet; a missing result yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts _R asynchronously; callback fires when the response is ready.
    ''' </summary>
    Public Function Beginfensavo_report_setup_average_time_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation is found by name, so this string must stay in step with the attributed _R
        ' method.
        Return Me.BeginInvoke("fensavo_report_setup_average_time_3_0_R", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends an _R call and returns its DataSet, or rethrows the call's exception.
    ''' </summary>
    Public Function Endfensavo_report_setup_average_time_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks here if the call has not finished yet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without a user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String)
        ' All 20 arguments are passed through unchanged, in order.
        Me.fensavo_report_setup_average_time_3_0_RAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of _R, reported through _RCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_average_time_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal from_setup_type As String, ByVal to_setup_type As String, ByVal from_stop_reason As String, ByVal to_stop_reason As String, ByVal strOrder_by_criteria As String, ByVal userState As Object)
        ' Creates the _R completion delegate the first time only.
        If (Me.fensavo_report_setup_average_time_3_0_ROperationCompleted Is Nothing) Then
            ' Binds it to this instance's _R handler.
            Me.fensavo_report_setup_average_time_3_0_ROperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_3_0_ROperationCompleted
        End If
        ' Uses the same argument array as the blocking _R call, plus userState.
        Me.InvokeAsync("fensavo_report_setup_average_time_3_0_R", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strOrder_by_criteria}, Me.fensavo_report_setup_average_time_3_0_ROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for _R Async calls.
    ''' </summary>
    Private Sub Onfensavo_report_setup_average_time_3_0_ROperationCompleted(ByVal arg As Object)
        ' Without a handler attached, the _R result is lost.
        If (Not (Me.fensavo_report_setup_average_time_3_0_RCompletedEvent) Is Nothing) Then
            ' The callback argument is always InvokeCompletedEventArgs from the base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in _R event args and raises _RCompleted.
            RaiseEvent fensavo_report_setup_average_time_3_0_RCompleted(Me, New fensavo_report_setup_average_time_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short-form stop-time operation. It takes a single department value instead of a range, and
    ''' its shifts are strings, so the server receives whatever text is given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_1_stop_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_1_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String) As System.Data.DataSet
        ' Seven values in signature order. Both dates and shifts are sent as plain strings, so
        ' their format is not checked on the client.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_1_stop_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift})
        ' Returns element 0 as a DataSet, or Nothing if no result comes back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the seven-argument call without blocking.
    ''' </summary>
    Public Function Beginfensavo_report_oee_1_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name lookup ties this call to the attributed fensavo_report_oee_1_stop_time method.
        Return Me.BeginInvoke("fensavo_report_oee_1_stop_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call from the matching Begin method and rethrows its exception, if any.
    ''' </summary>
    Public Function Endfensavo_report_oee_1_stop_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The asyncResult must come from Beginfensavo_report_oee_1_stop_time.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_1_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String)
        ' The seven arguments keep their order.
        Me.fensavo_report_oee_1_stop_timeAsync(company_id, company_key, department, from_date, to_date, from_shift, to_shift, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the result is delivered through fensavo_report_oee_1_stop_timeCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_1_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.fensavo_report_oee_1_stop_timeOperationCompleted Is Nothing) Then
            ' Bound to this instance's handler.
            Me.fensavo_report_oee_1_stop_timeOperationCompleted = AddressOf Me.Onfensavo_report_oee_1_stop_timeOperationCompleted
        End If
        ' The same seven-element array as the blocking call, plus userState.
        Me.InvokeAsync("fensavo_report_oee_1_stop_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift}, Me.fensavo_report_oee_1_stop_timeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class completion data into this operation's event args.
    ''' </summary>
    Private Sub Onfensavo_report_oee_1_stop_timeOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the outcome is dropped.
        If (Not (Me.fensavo_report_oee_1_stop_timeCompletedEvent) Is Nothing) Then
            ' The callback argument is always the base class's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent fensavo_report_oee_1_stop_timeCompleted(Me, New fensavo_report_oee_1_stop_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Range-based stop-time operation whose start_date and stop_date are Date values. The XML
    ''' serializer writes them as xs:dateTime, so the time of day and the DateTimeKind of each value
    ''' affect the text sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_1_stop_time_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_1_stop_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Fourteen values; shift_from and shift_to are strings here, unlike the Integer shifts of
        ' the setup-average operations.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_1_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' Returns element 0 cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start with the same Date-typed parameters.
    ''' </summary>
    Public Function Beginfensavo_report_oee_1_stop_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Date values are boxed into the array and serialized by the base class when the
        ' request is written.
        Return Me.BeginInvoke("fensavo_report_oee_1_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends a call from the matching Begin method and rethrows its exception, if any.
    ''' </summary>
    Public Function Endfensavo_report_oee_1_stop_time_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the response is still pending.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without a user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_1_stop_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        ' Passes Nothing as userState and leaves every other argument unchanged.
        Me.fensavo_report_oee_1_stop_time_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form reported through fensavo_report_oee_1_stop_time_2_6_ICompleted.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_1_stop_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The delegate is created on first use and then reused.
        If (Me.fensavo_report_oee_1_stop_time_2_6_IOperationCompleted Is Nothing) Then
            ' Bound to this instance's handler.
            Me.fensavo_report_oee_1_stop_time_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_oee_1_stop_time_2_6_IOperationCompleted
        End If
        ' Same argument order as the blocking call, Dates included.
        Me.InvokeAsync("fensavo_report_oee_1_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_1_stop_time_2_6_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for this operation's Async calls.
    ''' </summary>
    Private Sub Onfensavo_report_oee_1_stop_time_2_6_IOperationCompleted(ByVal arg As Object)
        ' Without a handler attached, the outcome is discarded.
        If (Not (Me.fensavo_report_oee_1_stop_time_2_6_ICompletedEvent) Is Nothing) Then
            ' The callback argument is always InvokeCompletedEventArgs from the base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the outcome into this operation's event args and raises the event.
            RaiseEvent fensavo_report_oee_1_stop_time_2_6_ICompleted(Me, New fensavo_report_oee_1_stop_time_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same 14 parameters as the previous operation, but start_date and stop_date are
    ''' strings. The caller's text is sent as given and not converted to xs:dateTime.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_1_stop_time_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_1_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Argument order matches the signature, with the two date strings last.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_1_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
        ' Returns element 0 as a DataSet, or Nothing if the response has no result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking; the returned handle goes to the matching End method.
    ''' </summary>
    Public Function Beginfensavo_report_oee_1_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name must match the attributed method above.
        Return Me.BeginInvoke("fensavo_report_oee_1_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call and rethrows any exception from it.
    ''' </summary>
    Public Function Endfensavo_report_oee_1_stop_time_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The asyncResult must come from Beginfensavo_report_oee_1_stop_time_15_2_15.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast of element 0 as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience Async overload for callers that need no user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_1_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.fensavo_report_oee_1_stop_time_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub
    
End Class
