' Exposes a group of remote SOAP report operations as ordinary methods on the Service1 client
' proxy, and each operation yields a DataSet. Most operations come in three forms that reach the
' same remote call. The first is a blocking method built on Invoke. The second is a Begin/End pair
' over BeginInvoke and EndInvoke. The third is an event-based form: its Async overloads start
' InvokeAsync, and its private handler raises a Completed event. The operation name string in
' every call must equal the name of the method that carries the SoapDocumentMethod attribute, and
' each argument array must keep the declared parameter order. Each instance creates a completion
' delegate per operation on the first event-based call and reuses it for later calls.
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
    ''' Starts the tool-list report without blocking. The ten arguments are sent in the order of the
    ''' object array: two identifying strings, two tool-id bounds, two tool-type bounds, the Integer
    ''' interval, the Boolean flag and two service-date strings. The Integer and Boolean are boxed
    ''' into that array and serialized as their XML types. The date bounds are strings, so the
    ''' client does not parse them.
    ''' </summary>
    Public Overloads Sub fensavo_report_tool_list_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal marginal_to_interval As Integer, ByVal include_service_interval As Boolean, ByVal service_date_from As String, ByVal service_date_to As String, ByVal userState As Object)
        ' The delegate is built only once per proxy instance. Later calls find the field set and
        ' reuse the same delegate rather than allocating a new one each time.
        If (Me.fensavo_report_tool_list_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_tool_list_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_tool_list_15_2_15OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the base
        ' class calls the delegate through the synchronization context it captured at this call,
        ' so in a UI app the handler runs on the thread that started the call.
        Me.InvokeAsync("fensavo_report_tool_list_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from, service_date_to}, Me.fensavo_report_tool_list_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion callback and turns it into the typed Completed event
    ''' for the tool-list report. Nothing is returned to the starter of the call by any other route.
    ''' </summary>
    Private Sub Onfensavo_report_tool_list_15_2_15OperationCompleted(ByVal arg As Object)
        ' VB keeps a hidden backing field for each event, and that field is Nothing while no
        ' handler is subscribed. If nobody listens, the result is dropped, along with any error or
        ' cancellation, and no exception reaches the caller.
        If (Not (Me.fensavo_report_tool_list_15_2_15CompletedEvent) Is Nothing) Then
            ' The base class always hands an InvokeCompletedEventArgs to this callback, so the
            ' cast matches the object InvokeAsync supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. UserState is
            ' the object the caller gave to the Async overload, which lets a handler that serves
            ' several overlapping calls tell them apart.
            RaiseEvent fensavo_report_tool_list_15_2_15Completed(Me, New fensavo_report_tool_list_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal with wrapped parameters means the request is one element named after the
    ''' operation, and each parameter name becomes a child element. Renaming a parameter here
    ''' changes the XML sent, and the service would no longer see that value. The action URI and
    ''' both namespaces must match what the service publishes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_availability", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_availability(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response or a fault arrives. It finds this
        ' method's SOAP metadata by the name string, so the string must equal the method name
        ' exactly. The two Date values go out as XML dateTime values.
        Dim results() As Object = Me.Invoke("fensavo_report_availability", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date})
        ' Index 0 holds the return value, because this operation has no out or ByRef parameters
        ' that would fill later slots. A missing DataSet element gives Nothing, which CType passes
        ' through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' This returns at once without waiting for the response. The IAsyncResult must later be handed
    ''' to Endfensavo_report_availability to get the DataSet.
    ''' </summary>
    Public Function Beginfensavo_report_availability(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The thirteen arguments must keep the same order as in the blocking method. For example,
        ' index 9 is machine_id_from and index 10 is machine_id_to, so swapping them would reverse
        ' the machine range the service sees. The callback, if any, may run on a different thread
        ' from the caller's.
        Return Me.BeginInvoke("fensavo_report_availability", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by Beginfensavo_report_availability. Each IAsyncResult should be
    ''' ended exactly once, with the End method of the same operation.
    ''' </summary>
    Public Function Endfensavo_report_availability(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the remote call has not finished yet, EndInvoke waits for it, so calling this from
        ' the callback is the way to avoid blocking.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response is unpacked as in the blocking method: slot 0 is the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. The Completed event then carries
    ''' Nothing in UserState, so overlapping calls made through this overload cannot be told apart
    ''' by their state.
    ''' </summary>
    Public Overloads Sub fensavo_report_availabilityAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_availabilityAsync(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the availability report. The result arrives only through the
    ''' availability Completed event, and only if a handler is attached before the reply comes back.
    ''' </summary>
    Public Overloads Sub fensavo_report_availabilityAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Lazy creation of the per-operation delegate keeps one delegate per operation per proxy
        ' instance, and repeated calls share it.
        If (Me.fensavo_report_availabilityOperationCompleted Is Nothing) Then
            Me.fensavo_report_availabilityOperationCompleted = AddressOf Me.Onfensavo_report_availabilityOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking and Begin forms, so all
        ' three forms send identical requests for identical inputs.
        Me.InvokeAsync("fensavo_report_availability", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date}, Me.fensavo_report_availabilityOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps the generic completion callback onto the availability report's own event and typed
    ''' event-args class.
    ''' </summary>
    Private Sub Onfensavo_report_availabilityOperationCompleted(ByVal arg As Object)
        ' The backing-field check skips the event when no handler is attached, so results that
        ' arrive with no subscriber are discarded without any error.
        If (Not (Me.fensavo_report_availabilityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes into the typed args unconverted, together with the error,
            ' the cancellation flag and the caller's state.
            RaiseEvent fensavo_report_availabilityCompleted(Me, New fensavo_report_availabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike fensavo_report_availability, this operation takes the dates as strings. They go to
    ''' the service exactly as given, with no formatting or checking on the client, so the service
    ''' alone decides which format it accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_availability_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_availability_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Both dates travel as plain XML strings rather than dateTime values. A date string in a
        ' format the service does not accept will surface as a SOAP fault thrown from Invoke, not
        ' as a client-side error.
        Dim results() As Object = Me.Invoke("fensavo_report_availability_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date})
        ' Slot 0 is the only return slot for this operation.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the string-date availability report. Its argument array must mirror the
    ''' blocking method's order, with start_date at index 11 and stop_date at index 12.
    ''' </summary>
    Public Function Beginfensavo_report_availability_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_availability_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends a call begun by the matching Begin method and unpacks the DataSet from slot 0. If the
    ''' call is still running, the thread waits here.
    ''' </summary>
    Public Function Endfensavo_report_availability_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any failure of the remote call is raised at this point rather than in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that supplies Nothing as the user state, so the Completed event carries no
    ''' caller-supplied marker.
    ''' </summary>
    Public Overloads Sub fensavo_report_availability_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_availability_15_2_15Async(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the string-date availability report without blocking. The operation name string sends
    ''' the call to the _15_2_15 operation, not the Date-typed one, even though the parameter names
    ''' match.
    ''' </summary>
    Public Overloads Sub fensavo_report_availability_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' Lazy delegate setup, done separately from the Date-typed availability report because
        ' each operation keeps its own field and handler.
        If (Me.fensavo_report_availability_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_availability_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_availability_15_2_15OperationCompleted
        End If
        ' Thirteen arguments in declared order. Changing the order would shift every later field
        ' in the request, because the serializer pairs array slots with parameters by position.
        Me.InvokeAsync("fensavo_report_availability_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date}, Me.fensavo_report_availability_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the string-date availability Completed event, and only when someone has subscribed.
    ''' </summary>
    Private Sub Onfensavo_report_availability_15_2_15OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_availability_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results, error, cancel flag and user state unchanged into the typed event
            ' args for this operation.
            RaiseEvent fensavo_report_availability_15_2_15Completed(Me, New fensavo_report_availability_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same SOAP binding settings as the other report operations. Only the action URI and the
    ''' wrapper element name differ, and these choose the remote operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' The choice and dep_machine strings are passed through verbatim, and their meaning is
        ' decided by the service. Array slots 4 and 5 carry the two Date bounds.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
        ' The DataSet is taken from slot 0. A fault has already been thrown by Invoke, so this
        ' line runs only on success.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the stop-reason time report. Six arguments are packed in the same order as the
    ''' blocking call, followed by the optional callback and state.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with Beginfensavo_report_time_per_stopreason. Passing an IAsyncResult from a different
    ''' Begin method would unpack a response for the wrong operation.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the operation's return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_time_per_stopreasonAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' The event-based call returns at once. The outcome arrives only through
    ''' fensavo_report_time_per_stopreasonCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_report_time_per_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The delegate is set on the first event-based call and kept for the lifetime of the proxy
        ' instance.
        If (Me.fensavo_report_time_per_stopreasonOperationCompleted Is Nothing) Then
            Me.fensavo_report_time_per_stopreasonOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreasonOperationCompleted
        End If
        ' The six values are boxed into an object array, so the two Date arguments travel as
        ' dateTime exactly as in the blocking form.
        Me.InvokeAsync("fensavo_report_time_per_stopreason", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_time_per_stopreasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion callback into the stop-reason report's Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_time_per_stopreasonOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result is ignored, including any error raised during the call.
        If (Not (Me.fensavo_report_time_per_stopreasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState comes back as the object given to the Async overload, or Nothing if the
            ' short overload was used.
            RaiseEvent fensavo_report_time_per_stopreasonCompleted(Me, New fensavo_report_time_per_stopreasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Scrap-difference report for a machine range, a single part number and a Date range. Its
    ''' parameter names become the request's element names under the wrapped style.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_difference", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_difference(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Seven arguments: slot 4 is part_no, and slots 5 and 6 are the Date bounds. Reordering
        ' them would send the dates into the wrong elements.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_difference", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_no, start_date, stop_date})
        ' Returns the DataSet from the single return slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the scrap-difference call and returns an IAsyncResult that must later go to the
    ''' matching End method.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_difference(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_difference", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_no, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows any SOAP fault or network failure from the call started by
    ''' Beginfensavo_report_scrap_difference.
    ''' </summary>
    Public Function Endfensavo_report_scrap_difference(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' After EndInvoke succeeds, slot 0 holds the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload that passes Nothing for userState, so the Completed event cannot single out
    ''' this particular call.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_differenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_scrap_differenceAsync(company_id, company_key, machine_id_from, machine_id_to, part_no, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based scrap-difference call. The outcome is delivered only through the
    ''' scrap-difference Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_differenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Creates the completion delegate once per instance and reuses it afterwards.
        If (Me.fensavo_report_scrap_differenceOperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_differenceOperationCompleted = AddressOf Me.Onfensavo_report_scrap_differenceOperationCompleted
        End If
        ' Sends the same seven arguments in the same order as the blocking form, so the request is
        ' the same whichever form is used.
        Me.InvokeAsync("fensavo_report_scrap_difference", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_no, start_date, stop_date}, Me.fensavo_report_scrap_differenceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion to subscribers of the scrap-difference Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_differenceOperationCompleted(ByVal arg As Object)
        ' The raise is skipped when the hidden event field is Nothing, which means nobody is
        ' subscribed.
        If (Not (Me.fensavo_report_scrap_differenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw result array, the error, the cancel flag and the user
            ' state.
            RaiseEvent fensavo_report_scrap_differenceCompleted(Me, New fensavo_report_scrap_differenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same parameters as fensavo_report_scrap_difference_per_week but is a separate
    ''' operation with its own action URI, so the two return different reports.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_difference_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_difference_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Unlike the single-part scrap-difference report, this one takes a part range, part_from
        ' to part_to, in slots 4 and 5, and moves the Date bounds to slots 6 and 7. That gives
        ' eight arguments in total.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_difference_3_0_A", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date})
        ' The DataSet comes from slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the part-range scrap report. The callback and asyncState follow the eight
    ''' report arguments and are not sent to the service.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_difference_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_difference_3_0_A", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by Beginfensavo_report_scrap_difference_3_0_A.
    ''' </summary>
    Public Function Endfensavo_report_scrap_difference_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the single return value as the other End methods do.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_scrap_difference_3_0_AAsync(company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based part-range scrap report that returns immediately.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so this one is independent of the
        ' single-part scrap report's field.
        If (Me.fensavo_report_scrap_difference_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_difference_3_0_AOperationCompleted = AddressOf Me.Onfensavo_report_scrap_difference_3_0_AOperationCompleted
        End If
        ' Eight arguments in declared order, matching the blocking and Begin forms.
        Me.InvokeAsync("fensavo_report_scrap_difference_3_0_A", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, Me.fensavo_report_scrap_difference_3_0_AOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the part-range scrap report's Completed event when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_difference_3_0_AOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_scrap_difference_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results, error, cancel flag and state into the event args for this
            ' operation.
            RaiseEvent fensavo_report_scrap_difference_3_0_ACompleted(Me, New fensavo_report_scrap_difference_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the string-date counterpart of fensavo_report_scrap_difference_3_0_A. Switching a
    ''' caller between the two changes the date type from Date to String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_difference_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_difference_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Start_date and stop_date are strings in slots 6 and 7 and are sent without parsing. A
        ' caller moving from the Date-typed variant must format the dates itself.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_difference_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date})
        ' The single return value sits at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the string-date scrap report, with the same eight-slot layout as the blocking
    ''' call.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_difference_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_difference_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by Beginfensavo_report_scrap_difference_15_2_15. It waits here if
    ''' the call is still running and throws here if the call failed.
    ''' </summary>
    Public Function Endfensavo_report_scrap_difference_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is read from slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_scrap_difference_15_2_15Async(company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the string-date scrap report. The result appears only in its Completed
    ''' event.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The delegate is created on the first call and then reused.
        If (Me.fensavo_report_scrap_difference_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_difference_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_scrap_difference_15_2_15OperationCompleted
        End If
        ' The same eight values in the same order as the synchronous call, so all three forms
        ' produce one identical request.
        Me.InvokeAsync("fensavo_report_scrap_difference_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, Me.fensavo_report_scrap_difference_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion callback into this operation's Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_difference_15_2_15OperationCompleted(ByVal arg As Object)
        ' Without subscribers the response is discarded, and any error goes unreported.
        If (Not (Me.fensavo_report_scrap_difference_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this completion to the call that started it.
            RaiseEvent fensavo_report_scrap_difference_15_2_15Completed(Me, New fensavo_report_scrap_difference_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Per-week scrap report. Its SOAP binding settings are identical to the other reports, so the
    ''' action URI alone decides which server routine runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_difference_per_week", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_difference_per_week(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Eight arguments with the part range in slots 4 and 5 and the Date bounds in slots 6 and
        ' 7.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_difference_per_week", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date})
        ' Slot 0 carries the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the per-week report. The returned IAsyncResult must be passed to
    ''' Endfensavo_report_scrap_difference_per_week.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_difference_per_week(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_difference_per_week", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits if the call is unfinished and throws if it failed, then unpacks the DataSet.
    ''' </summary>
    Public Function Endfensavo_report_scrap_difference_per_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the value at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_scrap_difference_per_weekAsync(company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the per-week report without blocking and delivers the result through its Completed
    ''' event.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Delegate setup on the first call, so that later calls reuse one instance.
        If (Me.fensavo_report_scrap_difference_per_weekOperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_difference_per_weekOperationCompleted = AddressOf Me.Onfensavo_report_scrap_difference_per_weekOperationCompleted
        End If
        ' Sends the same eight arguments in the same order as the blocking and Begin forms of this
        ' report.
        Me.InvokeAsync("fensavo_report_scrap_difference_per_week", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, Me.fensavo_report_scrap_difference_per_weekOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the per-week report's Completed event with the outcome of the call.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_difference_per_weekOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_report_scrap_difference_per_weekCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results, error, cancel flag and user state are wrapped in the typed args
            ' unchanged.
            RaiseEvent fensavo_report_scrap_difference_per_weekCompleted(Me, New fensavo_report_scrap_difference_per_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the per-week report with string dates, and it sends its arguments in the same order
    ''' as fensavo_report_scrap_difference_per_week.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_difference_per_week_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_difference_per_week_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' The two date strings in slots 6 and 7 go to the service unchecked, so date format
        ' problems surface as a SOAP fault thrown from Invoke.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_difference_per_week_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date})
        ' The DataSet is taken from the single return slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the string-date per-week report, with the same eight-slot order as the
    ''' blocking call.
    ''' </summary>
    Public Function Beginfensavo_report_scrap_difference_per_week_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_scrap_difference_per_week_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by the matching Begin method. A failure of the remote call is
    ''' rethrown here.
    ''' </summary>
    Public Function Endfensavo_report_scrap_difference_per_week_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as the user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_per_week_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_report_scrap_difference_per_week_15_2_15Async(company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start of the string-date per-week report.
    ''' </summary>
    Public Overloads Sub fensavo_report_scrap_difference_per_week_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' Creates the completion delegate only when the field is still Nothing.
        If (Me.fensavo_report_scrap_difference_per_week_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_difference_per_week_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_scrap_difference_per_week_15_2_15OperationCompleted
        End If
        ' Same argument layout as the blocking form, so switching forms does not change the
        ' request.
        Me.InvokeAsync("fensavo_report_scrap_difference_per_week_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, part_from, part_to, start_date, stop_date}, Me.fensavo_report_scrap_difference_per_week_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion to the string-date per-week Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_difference_per_week_15_2_15OperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed the result is ignored.
        If (Not (Me.fensavo_report_scrap_difference_per_week_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state returned here is the object supplied to the Async overload, or
            ' Nothing from the short overload.
            RaiseEvent fensavo_report_scrap_difference_per_week_15_2_15Completed(Me, New fensavo_report_scrap_difference_per_week_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes the same arguments as fensavo_report_time_per_stopreason but has its own action
    ''' URI. Swapping one for the other changes the shape of the returned DataSet, not the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_per_stopreason_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' The argument order matches fensavo_report_time_per_stopreason, so a caller can switch
        ' between the two without reordering.
        Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
        ' The list variant also returns its DataSet in slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin and End form a pair here as well. The IAsyncResult returned must be passed to
    ''' Endfensavo_report_time_per_stopreason_list.
    ''' </summary>
    Public Function Beginfensavo_report_time_per_stopreason_list(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Six report arguments come first, and the callback and asyncState stay on the client. The
        ' callback may run on a different thread from the one that called Begin.
        Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by Beginfensavo_report_time_per_stopreason_list. It waits if the
    ''' call has not finished yet.
    ''' </summary>
    Public Function Endfensavo_report_time_per_stopreason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A fault or transport failure from the list call is raised here, not in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is unpacked from index 0 as in the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
