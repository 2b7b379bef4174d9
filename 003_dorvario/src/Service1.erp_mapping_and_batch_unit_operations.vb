' Sends SOAP requests to a remote service for machine-to-ERP mapping lookups, last-cycle and
' server-time queries, a production-time check, bulk scrap report submission and empty batch unit
' queries, one of them bounded by dates. Each remote action is offered in three calling styles,
' and all of them end in the inherited protocol machinery: a blocking call built on Invoke, a
' Begin/End pair built on BeginInvoke and EndInvoke, and two event-based Async overloads built on
' InvokeAsync. In the event-based style the Async method stores a callback delegate on first use.
' The protocol later calls the private handler for that action, and the handler raises the public
' Completed event only if something is subscribed. Each End method must receive the IAsyncResult
' returned by its own Begin method, and a handler must be attached before an Async call if its
' outcome is to be seen. Because Option Strict is Off, the CType calls on the Object results
' compile as run-time conversions.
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
        ''' Completion handler for the unversioned mapping action. The protocol calls it with the
        ''' outcome of an InvokeAsync call, and it turns that outcome into the public Completed
        ''' event for that action.
        ''' </summary>
        Private Sub Onfensavo_get_machine_erp_mappingOperationCompleted(ByVal arg As Object)
            ' The hidden field that Visual Basic generates for the event is Nothing while no
            ' handler is attached. In that case the outcome, including any Error, is silently
            ' dropped, so callers must subscribe before they start the call.
            If (Not (Me.fensavo_get_machine_erp_mappingCompletedEvent) Is Nothing) Then
                ' The protocol passes an InvokeCompletedEventArgs typed as Object, and the cast
                ' restores access to Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed on unchanged, so subscribers see the same results
                ' array, error, cancellation flag and user state that the protocol reported.
                RaiseEvent fensavo_get_machine_erp_mappingCompleted(Me, New fensavo_get_machine_erp_mappingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the action
        ''' in the request namespace, with one child element per parameter named after that
        ''' parameter. Renaming company_id or company_key would therefore change the XML that is
        ''' sent. The first string is the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_erp_mapping_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_erp_mapping_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke uses the method name to find this method's SOAP metadata on the proxy type,
            ' so the string must match the name of a method that carries the attribute above. The
            ' array must list the arguments in parameter order. The call blocks until the reply
            ' arrives or the request fails.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_erp_mapping_3_0", New Object() {company_id, company_key})
            ' Invoke returns the deserialized output values in an array whose first element is the
            ' return value. A SOAP fault raises an exception from Invoke, so this line runs only
            ' for a successful reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback, if given,
        ''' runs when the exchange finishes, and asyncState is carried on the returned IAsyncResult
        ''' for that callback to read.
        ''' </summary>
        Public Function Beginfensavo_get_machine_erp_mapping_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_erp_mapping_3_0", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the matching Begin method and must receive that same
        ''' IAsyncResult, not one from another action.
        ''' </summary>
        Public Function Endfensavo_get_machine_erp_mapping_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running and rethrows any failure from the
            ' exchange, so in the Begin/End style errors appear here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the event-based call with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_erp_mapping_3_0Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_erp_mapping_3_0Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately and reports the outcome only through the Completed event, never
        ''' through a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_erp_mapping_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for the lifetime of the instance. The
            ' handler reads everything it needs from the per-call argument, so one delegate serves
            ' overlapping calls.
            If (Me.fensavo_get_machine_erp_mapping_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_erp_mapping_3_0OperationCompleted = AddressOf Me.Onfensavo_get_machine_erp_mapping_3_0OperationCompleted
            End If
            ' userState comes back unchanged in the completion arguments, and it is also the token
            ' that the inherited CancelAsync method takes, so distinct values let concurrent calls
            ' be told apart and cancelled one by one.
            Me.InvokeAsync("fensavo_get_machine_erp_mapping_3_0", New Object() {company_id, company_key}, Me.fensavo_get_machine_erp_mapping_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the _3_0 mapping action. It forwards the outcome like the
        ''' unversioned handler, but it raises the _3_0 event with the _3_0 argument type.
        ''' </summary>
        Private Sub Onfensavo_get_machine_erp_mapping_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the DataSet or error of this call is discarded.
            If (Not (Me.fensavo_get_machine_erp_mapping_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync posts completion through the event-based async machinery, so when
                ' the call was started on a thread with a synchronization context, such as a UI
                ' thread, this event is raised on that context.
                RaiseEvent fensavo_get_machine_erp_mapping_3_0Completed(Me, New fensavo_get_machine_erp_mapping_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split over two source lines with &amp; _. The pieces are joined at
        ''' compile time into one string, so the break falling mid-word does not change the
        ''' SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_Monitor_direct_connected_machi"& _ 
            "ne_erp_mapping_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes the same two arguments as the _3_0 mapping action, but this name selects a
            ' different remote operation. The result is again a DataSet whose tables are defined
            ' by the server.
            Dim results() As Object = Me.Invoke("fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0", New Object() {company_id, company_key})
            ' CType to DataSet throws InvalidCastException at run time if the first result holds
            ' another type, and a Nothing result passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the direct-connected mapping action. Pair it only with the End method
        ''' below.
        ''' </summary>
        Public Function Beginfensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same DataSet cast as the blocking method, so both styles give identical
            ' values for identical replies.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so completion events for calls started this way cannot
        ''' be told apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is filled once and reused by later calls on this instance.
            If (Me.fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted = AddressOf Me.Onfensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted
            End If
            ' Returns as soon as the request is queued, and the outcome arrives later through the
            ' handler stored above.
            Me.InvokeAsync("fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0", New Object() {company_id, company_key}, Me.fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted(ByVal arg As Object)
            ' A call made with no handler attached completes silently, even if it failed.
            If (Not (Me.fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0Completed(Me, New fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the mapping actions, this one takes a third argument, machine_id, and the reply
        ''' is read as a Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_last_cycle_interval", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_last_cycle_interval(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Date
            ' The array must keep the order company_id, company_key, machine_id, because Invoke
            ' pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_get_last_cycle_interval", New Object() {company_id, company_key, machine_id})
            ' With Option Strict Off this CType is a run-time conversion: an Object holding a Date
            ' is unboxed as it is, and a Nothing result would become the default Date value
            ' instead of raising an error.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Puts machine_id in the same position as in the blocking call, so both styles send
        ''' identical requests.
        ''' </summary>
        Public Function Beginfensavo_get_last_cycle_interval(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_last_cycle_interval", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_last_cycle_interval(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same Date conversion as the blocking call, including the default Date for a
            ' Nothing result.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Starts the last-cycle query with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_last_cycle_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_last_cycle_intervalAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Carries machine_id through to the request, with userState passed on only for matching
        ''' the completion.
        ''' </summary>
        Public Overloads Sub fensavo_get_last_cycle_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_last_cycle_intervalOperationCompleted Is Nothing) Then
                Me.fensavo_get_last_cycle_intervalOperationCompleted = AddressOf Me.Onfensavo_get_last_cycle_intervalOperationCompleted
            End If
            ' Returns immediately, and the Date arrives later inside the completion arguments
            ' rather than as a return value.
            Me.InvokeAsync("fensavo_get_last_cycle_interval", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_last_cycle_intervalOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_last_cycle_intervalOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Date reply or any failure of this call is lost.
            If (Not (Me.fensavo_get_last_cycle_intervalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results array on without converting it, so any conversion to Date
                ' happens in the argument type, not here.
                RaiseEvent fensavo_get_last_cycle_intervalCompleted(Me, New fensavo_get_last_cycle_intervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns SYSTEMTIME rather than the Date used by the last-cycle action. Only the two
        ''' company arguments are sent, so the answer does not depend on any machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_ws_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_ws_time(ByVal company_id As String, ByVal company_key As String) As SYSTEMTIME
            Dim results() As Object = Me.Invoke("fensavo_get_ws_time", New Object() {company_id, company_key})
            ' The cast does not convert between types, so it fails if the first result holds some
            ' other type.
            Return CType(results(0),SYSTEMTIME)
        End Function
        
        Public Function Beginfensavo_get_ws_time(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the server-time query. The IAsyncResult it returns must go to the
            ' matching End method.
            Return Me.BeginInvoke("fensavo_get_ws_time", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_ws_time(ByVal asyncResult As System.IAsyncResult) As SYSTEMTIME
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same SYSTEMTIME cast as the blocking call, and failures of the exchange are
            ' rethrown by EndInvoke before it runs.
            Return CType(results(0),SYSTEMTIME)
        End Function
        
        ''' <summary>
        ''' Overload with no user state, for callers running one server-time query at a time.
        ''' </summary>
        Public Overloads Sub fensavo_get_ws_timeAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_ws_timeAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_ws_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on first use and shared by every later server-time call on
            ' this instance.
            If (Me.fensavo_get_ws_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_ws_timeOperationCompleted = AddressOf Me.Onfensavo_get_ws_timeOperationCompleted
            End If
            ' userState is echoed back in the completion arguments and can be passed to
            ' CancelAsync to abandon this request.
            Me.InvokeAsync("fensavo_get_ws_time", New Object() {company_id, company_key}, Me.fensavo_get_ws_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_ws_timeOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the returned time is discarded.
            If (Not (Me.fensavo_get_ws_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_ws_timeCompleted(Me, New fensavo_get_ws_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the server a yes/no question for one machine, and the answer comes back as Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_now_production_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_now_production_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_is_now_production_time", New Object() {company_id, company_key, machine_id})
            ' Under Option Strict Off this is a run-time conversion, and a Nothing result would
            ' read as False, so False alone does not prove the server answered False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_is_now_production_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three arguments as the blocking call. Only the End method below can
            ' read the Boolean.
            Return Me.BeginInvoke("fensavo_is_now_production_time", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_is_now_production_time(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking method, so a Nothing result also reads as
            ' False here.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_is_now_production_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Overload with no user state. Overlapping calls started this way are
            ' indistinguishable in their completion events.
            Me.fensavo_is_now_production_timeAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_is_now_production_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is stored once and reused for every later production-time call.
            If (Me.fensavo_is_now_production_timeOperationCompleted Is Nothing) Then
                Me.fensavo_is_now_production_timeOperationCompleted = AddressOf Me.Onfensavo_is_now_production_timeOperationCompleted
            End If
            ' machine_id travels with the request, but the completion arguments carry only the
            ' results and userState, so pass machine_id as userState if the handler needs to know
            ' which machine answered.
            Me.InvokeAsync("fensavo_is_now_production_time", New Object() {company_id, company_key, machine_id}, Me.fensavo_is_now_production_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_now_production_timeOperationCompleted(ByVal arg As Object)
            ' With no subscriber the Boolean reply, or any error, is dropped.
            If (Not (Me.fensavo_is_now_production_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_is_now_production_timeCompleted(Me, New fensavo_is_now_production_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet in one request together with a machine identifier, so many scrap
        ''' rows travel in a single call, and the server replies with a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_multiple_scrap_reports", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_multiple_scrap_reports(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet) As String
            ' ds is written into the request by the XML serializer, which DataSet supports through
            ' its own XML serialization, so its tables go over the wire in the request body.
            Dim results() As Object = Me.Invoke("fensavo_create_multiple_scrap_reports", New Object() {company_id, company_key, strMachine_id, ds})
            ' The reply is returned as the raw String. Its content is defined by the server and is
            ' not checked here.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_create_multiple_scrap_reports(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The DataSet is placed in the argument array by reference, in the same fourth
            ' position as in the blocking call.
            Return Me.BeginInvoke("fensavo_create_multiple_scrap_reports", New Object() {company_id, company_key, strMachine_id, ds}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_multiple_scrap_reports(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The String reply, or the failure of the submission, becomes available only here.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no user state for the bulk scrap submission.
        ''' </summary>
        Public Overloads Sub fensavo_create_multiple_scrap_reportsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_create_multiple_scrap_reportsAsync(company_id, company_key, strMachine_id, ds, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_multiple_scrap_reportsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created on first use and reused for later submissions on this
            ' instance.
            If (Me.fensavo_create_multiple_scrap_reportsOperationCompleted Is Nothing) Then
                Me.fensavo_create_multiple_scrap_reportsOperationCompleted = AddressOf Me.Onfensavo_create_multiple_scrap_reportsOperationCompleted
            End If
            ' Returns before the DataSet has necessarily been sent. The String reply arrives
            ' through the Completed event.
            Me.InvokeAsync("fensavo_create_multiple_scrap_reports", New Object() {company_id, company_key, strMachine_id, ds}, Me.fensavo_create_multiple_scrap_reportsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_multiple_scrap_reportsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the caller never learns whether the scrap submission succeeded.
            If (Not (Me.fensavo_create_multiple_scrap_reportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_multiple_scrap_reportsCompleted(Me, New fensavo_create_multiple_scrap_reportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from the plain scrap-report attribute only by the _3_0_S suffix in the
        ''' SOAPAction URI. The namespaces and binding style are the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_multiple_scrap_reports_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_multiple_scrap_reports_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet) As String
            ' This is a separate server action with its own name in the attribute above. It takes
            ' the same arguments as fensavo_create_multiple_scrap_reports, but neither function
            ' calls the other.
            Dim results() As Object = Me.Invoke("fensavo_create_multiple_scrap_reports_3_0_S", New Object() {company_id, company_key, strMachine_id, ds})
            ' Returns a String just like the plain version, read from the first element of the
            ' results.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_create_multiple_scrap_reports_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the DataSet in the fourth position, matching the blocking _3_0_S call.
            Return Me.BeginInvoke("fensavo_create_multiple_scrap_reports_3_0_S", New Object() {company_id, company_key, strMachine_id, ds}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_multiple_scrap_reports_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Exchange failures surface here, and the String reply is read only after they have
            ' been ruled out.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no user state for the _3_0_S submission.
        ''' </summary>
        Public Overloads Sub fensavo_create_multiple_scrap_reports_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_create_multiple_scrap_reports_3_0_SAsync(company_id, company_key, strMachine_id, ds, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_multiple_scrap_reports_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' This delegate field is separate from the one used by the plain scrap-report action,
            ' so each action keeps its own handler.
            If (Me.fensavo_create_multiple_scrap_reports_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_create_multiple_scrap_reports_3_0_SOperationCompleted = AddressOf Me.Onfensavo_create_multiple_scrap_reports_3_0_SOperationCompleted
            End If
            ' Goes to the _3_0_S action name, so its completion raises only the _3_0_S event and
            ' never the plain scrap-report event.
            Me.InvokeAsync("fensavo_create_multiple_scrap_reports_3_0_S", New Object() {company_id, company_key, strMachine_id, ds}, Me.fensavo_create_multiple_scrap_reports_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_multiple_scrap_reports_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply and any error are dropped.
            If (Not (Me.fensavo_create_multiple_scrap_reports_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_multiple_scrap_reports_3_0_SCompleted(Me, New fensavo_create_multiple_scrap_reports_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two company arguments and returns a DataSet. No machine or date filter is
        ''' passed from the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_batch_unit_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_batch_unit_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_empty_batch_unit_info", New Object() {company_id, company_key})
            ' The DataSet is returned exactly as deserialized, with no check on which tables or
            ' rows it contains.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_empty_batch_unit_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the empty batch unit query, carrying only the company arguments.
            Return Me.BeginInvoke("fensavo_get_empty_batch_unit_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_empty_batch_unit_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure before the cast, so a returned value always comes
            ' from a successful reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no user state for the empty batch unit query.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_batch_unit_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_empty_batch_unit_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_empty_batch_unit_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is filled once and shared by later calls of this action.
            If (Me.fensavo_get_empty_batch_unit_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_batch_unit_infoOperationCompleted = AddressOf Me.Onfensavo_get_empty_batch_unit_infoOperationCompleted
            End If
            ' Completes through the handler below, which needs a subscriber for the DataSet to
            ' reach the caller.
            Me.InvokeAsync("fensavo_get_empty_batch_unit_info", New Object() {company_id, company_key}, Me.fensavo_get_empty_batch_unit_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_empty_batch_unit_infoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned DataSet is discarded.
            If (Not (Me.fensavo_get_empty_batch_unit_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_empty_batch_unit_infoCompleted(Me, New fensavo_get_empty_batch_unit_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its SOAPAction differs from the plain empty batch unit action only by the _3_0_S suffix,
        ''' and the binding is otherwise identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_batch_unit_info_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_batch_unit_info_3_0_S(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This is a distinct action from fensavo_get_empty_batch_unit_info even though the
            ' arguments match. Choosing between them selects which server operation runs.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_batch_unit_info_3_0_S", New Object() {company_id, company_key})
            ' Same DataSet cast as the plain version, applied to the _3_0_S reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_empty_batch_unit_info_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the _3_0_S batch unit query, which must be ended by its own End
            ' method.
            Return Me.BeginInvoke("fensavo_get_empty_batch_unit_info_3_0_S", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_empty_batch_unit_info_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Failures rethrown by EndInvoke prevent this cast from seeing a partial result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no user state for the _3_0_S batch unit query.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_batch_unit_info_3_0_SAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_empty_batch_unit_info_3_0_SAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_empty_batch_unit_info_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This delegate field is kept separate from the plain batch unit action's field.
            If (Me.fensavo_get_empty_batch_unit_info_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_batch_unit_info_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_empty_batch_unit_info_3_0_SOperationCompleted
            End If
            ' Completion is reported through the _3_0_S event only.
            Me.InvokeAsync("fensavo_get_empty_batch_unit_info_3_0_S", New Object() {company_id, company_key}, Me.fensavo_get_empty_batch_unit_info_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_empty_batch_unit_info_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply of this call is dropped.
            If (Not (Me.fensavo_get_empty_batch_unit_info_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_empty_batch_unit_info_3_0_SCompleted(Me, New fensavo_get_empty_batch_unit_info_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split mid-word over two source lines. The compile-time join restores
        ''' the full name ending in between_dates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_batch_unit_info_between_d"& _ 
            "ates", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_batch_unit_info_between_dates(ByVal company_id As String, ByVal company_key As String, ByVal from_date As Date, ByVal to_date As Date) As System.Data.DataSet
            ' from_date and to_date are sent in that order without any check, so a range with
            ' from_date after to_date reaches the server exactly as given.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_batch_unit_info_between_dates", New Object() {company_id, company_key, from_date, to_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Each Date is written as an XML dateTime, and its Kind decides whether a UTC marker or a
        ''' local offset is included, so the same clock time can mean different instants on the
        ''' server.
        ''' </summary>
        Public Function Beginfensavo_get_empty_batch_unit_info_between_dates(ByVal company_id As String, ByVal company_key As String, ByVal from_date As Date, ByVal to_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_empty_batch_unit_info_between_dates", New Object() {company_id, company_key, from_date, to_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_empty_batch_unit_info_between_dates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is returned only after EndInvoke has confirmed that the exchange
            ' succeeded.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no user state. Overlapping date-range queries started this way cannot be
        ''' matched to their replies through UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_batch_unit_info_between_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_date As Date, ByVal to_date As Date)
            Me.fensavo_get_empty_batch_unit_info_between_datesAsync(company_id, company_key, from_date, to_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_empty_batch_unit_info_between_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_date As Date, ByVal to_date As Date, ByVal userState As Object)
            ' The delegate is created on first use and shared by all later date-range calls on
            ' this instance.
            If (Me.fensavo_get_empty_batch_unit_info_between_datesOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_batch_unit_info_between_datesOperationCompleted = AddressOf Me.Onfensavo_get_empty_batch_unit_info_between_datesOperationCompleted
            End If
            ' The two dates are placed in the same positions as in the blocking call, so both
            ' styles send identical requests.
            Me.InvokeAsync("fensavo_get_empty_batch_unit_info_between_dates", New Object() {company_id, company_key, from_date, to_date}, Me.fensavo_get_empty_batch_unit_info_between_datesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_empty_batch_unit_info_between_datesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned DataSet and any error are discarded.
            If (Not (Me.fensavo_get_empty_batch_unit_info_between_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the raw results together with the error, cancellation flag and user
                ' state, so a subscriber can match the reply to the range it asked for through
                ' UserState.
                RaiseEvent fensavo_get_empty_batch_unit_info_between_datesCompleted(Me, New fensavo_get_empty_batch_unit_info_between_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
