' Client-side proxy members that call operations of a remote SOAP web service over HTTP and hand
' back DataSets, a DataSet array or a string. Most operations come in five forms: a blocking call
' that runs Invoke and casts the first result, a Begin/End pair on the IAsyncResult pattern, and
' two Async overloads that start InvokeAsync and report through a private handler raising a typed
' Completed event. Only the blocking method carries the SOAP attribute that sets the action,
' namespaces, literal use and wrapped style. The Begin and Async forms reach those settings by
' passing the same operation name string. Shared state is one delegate field per operation, filled
' on first Async use, plus each event's hidden backing field; the operations here take a company
' id and key first.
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
        ''' Completion callback for the event-based fensavo_set_cancellation_status_16_1_17 call;
        ''' InvokeAsync passes it the operation's InvokeCompletedEventArgs typed as a plain Object,
        ''' so the value is cast back before its parts are read.
        ''' </summary>
        Private Sub Onfensavo_set_cancellation_status_16_1_17OperationCompleted(ByVal arg As Object)
            ' VB keeps an event's handlers in a hidden field named after the event plus "Event";
            ' when it is Nothing no args are built, so a finished call with no subscriber is
            ' dropped, including any error it carried.
            If (Not (Me.fensavo_set_cancellation_status_16_1_17CompletedEvent) Is Nothing) Then
                ' Hard cast: this handler is wired only through InvokeAsync, which supplies
                ' InvokeCompletedEventArgs; any other object would throw InvalidCastException
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, so subscribers should look at Error and Cancelled before reading results;
                ' UserState is the token given to the Async overload.
                RaiseEvent fensavo_set_cancellation_status_16_1_17Completed(Me, New fensavo_set_cancellation_status_16_1_17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction, request and response namespaces, literal encoding and
        ''' wrapped parameter style; the Begin and Async forms carry no attribute and reach these
        ''' settings through the operation name string, so renaming this method without updating
        ''' those strings breaks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/attention_get_controls_placement_data_3_0", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function attention_get_controls_placement_data_3_0(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal slide_id As String, ByVal slide_show_id As String) As System.Data.DataSet
            ' The name string selects this method's metadata and the array fills its parameters by
            ' position, so {strcompany_id, strcompany_key, slide_id, slide_show_id} must stay in
            ' signature order; swapping slide_id and slide_show_id here would send each value
            ' under the other's element name. SOAP faults and transport errors surface as
            ' exceptions from Invoke.
            Dim results() As Object = Me.Invoke("attention_get_controls_placement_data_3_0", New Object() {strcompany_id, strcompany_key, slide_id, slide_show_id})
            ' The response's single return value sits at index 0; CType passes Nothing through
            ' unchanged and throws InvalidCastException if the deserialized value is some other
            ' type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once; callback runs when the
        ''' response is in, and asyncState is available afterwards as the returned IAsyncResult's
        ''' AsyncState.
        ''' </summary>
        Public Function Beginattention_get_controls_placement_data_3_0(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal slide_id As String, ByVal slide_show_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same operation name and argument order as the blocking call, so both go out with the
            ' attribute's SOAP settings.
            Return Me.BeginInvoke("attention_get_controls_placement_data_3_0", New Object() {strcompany_id, strcompany_key, slide_id, slide_show_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by Beginattention_get_controls_placement_data_3_0; it
        ''' waits if the response has not arrived and rethrows any failure from the request.
        ''' </summary>
        Public Function Endattention_get_controls_placement_data_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke yields the same object array Invoke would, so index 0 again holds the
            ' DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no user state; forwarding Nothing leaves overlapping calls with no
        ''' UserState to tell their completed events apart.
        ''' </summary>
        Public Overloads Sub attention_get_controls_placement_data_3_0Async(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal slide_id As String, ByVal slide_show_id As String)
            Me.attention_get_controls_placement_data_3_0Async(strcompany_id, strcompany_key, slide_id, slide_show_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: it returns immediately and delivers its outcome only through the
        ''' attention_get_controls_placement_data_3_0Completed event.
        ''' </summary>
        Public Overloads Sub attention_get_controls_placement_data_3_0Async(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal slide_id As String, ByVal slide_show_id As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later calls
            ' reuse it instead of allocating a new one each time.
            If (Me.attention_get_controls_placement_data_3_0OperationCompleted Is Nothing) Then
                Me.attention_get_controls_placement_data_3_0OperationCompleted = AddressOf Me.Onattention_get_controls_placement_data_3_0OperationCompleted
            End If
            ' InvokeAsync later calls the stored delegate with InvokeCompletedEventArgs; userState
            ' travels through to the event and can be passed to CancelAsync to cancel this
            ' particular request.
            Me.InvokeAsync("attention_get_controls_placement_data_3_0", New Object() {strcompany_id, strcompany_key, slide_id, slide_show_id}, Me.attention_get_controls_placement_data_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into the typed
        ''' attention_get_controls_placement_data_3_0Completed event, the only channel by which the
        ''' Async overloads report a result or an error.
        ''' </summary>
        Private Sub Onattention_get_controls_placement_data_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised and the DataSet or error is discarded.
            If (Not (Me.attention_get_controls_placement_data_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent attention_get_controls_placement_data_3_0Completed(Me, New attention_get_controls_placement_data_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is an array; XmlArrayItemAttribute names each item element "DataSet", so
        ''' the response is read as a list of DataSet elements, one array entry per element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_ERP_get_all_machine_status", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ERP_get_all_machine_status(ByVal strcompany_id As String, ByVal strcompany_key As String) As <System.Xml.Serialization.XmlArrayItemAttribute("DataSet")> System.Data.DataSet()
            ' Only the company id and key are sent, with no machine filter, so which machines
            ' appear is decided entirely by the service.
            Dim results() As Object = Me.Invoke("fensavo_ERP_get_all_machine_status", New Object() {strcompany_id, strcompany_key})
            ' Cast to DataSet() rather than DataSet: a response holding three DataSet items yields
            ' an array of Length 3. CType passes Nothing through, so callers should check for it
            ' before reading Length.
            Return CType(results(0),System.Data.DataSet())
        End Function
        
        ''' <summary>
        ''' Begin half of the array-returning operation; the matching End performs the same
        ''' DataSet() cast.
        ''' </summary>
        Public Function Beginfensavo_ERP_get_all_machine_status(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ERP_get_all_machine_status", New Object() {strcompany_id, strcompany_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only the IAsyncResult from Beginfensavo_ERP_get_all_machine_status; its cast
        ''' mirrors the blocking form.
        ''' </summary>
        Public Function Endfensavo_ERP_get_all_machine_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_ERP_get_all_machine_statusAsync(ByVal strcompany_id As String, ByVal strcompany_key As String)
            Me.fensavo_ERP_get_all_machine_statusAsync(strcompany_id, strcompany_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion delegate once, then queues the request without blocking the caller.
        ''' </summary>
        Public Overloads Sub fensavo_ERP_get_all_machine_statusAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal userState As Object)
            If (Me.fensavo_ERP_get_all_machine_statusOperationCompleted Is Nothing) Then
                Me.fensavo_ERP_get_all_machine_statusOperationCompleted = AddressOf Me.Onfensavo_ERP_get_all_machine_statusOperationCompleted
            End If
            ' Argument order follows the attributed method: company id first, key second.
            Me.InvokeAsync("fensavo_ERP_get_all_machine_status", New Object() {strcompany_id, strcompany_key}, Me.fensavo_ERP_get_all_machine_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_ERP_get_all_machine_statusCompleted only when handlers are attached; on
        ''' success the raw Results array passed on has the DataSet() array as its first entry.
        ''' </summary>
        Private Sub Onfensavo_ERP_get_all_machine_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ERP_get_all_machine_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ERP_get_all_machine_statusCompleted(Me, New fensavo_ERP_get_all_machine_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same company id and key as fensavo_ERP_get_all_machine_status but returns one
        ''' string instead of DataSet items; the string's layout is set by the service and is not
        ''' parsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_ERP_get_all_machine_status_as_string", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ERP_get_all_machine_status_as_string(ByVal strcompany_id As String, ByVal strcompany_key As String) As String
            ' Two-element argument array: element 0 binds strcompany_id and element 1 binds
            ' strcompany_key.
            Dim results() As Object = Me.Invoke("fensavo_ERP_get_all_machine_status_as_string", New Object() {strcompany_id, strcompany_key})
            ' The string is returned exactly as deserialized; a Nothing result stays Nothing after
            ' CType, so callers should not assume a non-null string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' asyncState is kept on the returned IAsyncResult so the callback can read it back.
        ''' </summary>
        Public Function Beginfensavo_ERP_get_all_machine_status_as_string(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ERP_get_all_machine_status_as_string", New Object() {strcompany_id, strcompany_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call above; failures from the request are rethrown here.
        ''' </summary>
        Public Function Endfensavo_ERP_get_all_machine_status_as_string(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_ERP_get_all_machine_status_as_stringAsync(ByVal strcompany_id As String, ByVal strcompany_key As String)
            Me.fensavo_ERP_get_all_machine_status_as_stringAsync(strcompany_id, strcompany_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern: the completion delegate is created on the first call only, then the
        ''' request starts.
        ''' </summary>
        Public Overloads Sub fensavo_ERP_get_all_machine_status_as_stringAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal userState As Object)
            If (Me.fensavo_ERP_get_all_machine_status_as_stringOperationCompleted Is Nothing) Then
                Me.fensavo_ERP_get_all_machine_status_as_stringOperationCompleted = AddressOf Me.Onfensavo_ERP_get_all_machine_status_as_stringOperationCompleted
            End If
            ' Once queued, the string arrives only through
            ' fensavo_ERP_get_all_machine_status_as_stringCompleted.
            Me.InvokeAsync("fensavo_ERP_get_all_machine_status_as_string", New Object() {strcompany_id, strcompany_key}, Me.fensavo_ERP_get_all_machine_status_as_stringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished call's results, error, cancel flag and user state in the typed args
        ''' of the string operation.
        ''' </summary>
        Private Sub Onfensavo_ERP_get_all_machine_status_as_stringOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ERP_get_all_machine_status_as_stringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ERP_get_all_machine_status_as_stringCompleted(Me, New fensavo_ERP_get_all_machine_status_as_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameters here are named company_id and company_key, not the strcompany_ forms above;
        ''' with wrapped literal style these names become the request element names, so changing
        ''' them changes what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_running_orders_direct_connected_ds", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_direct_connected_ds(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Positional array; it has to stay aligned with the two parameters of the attributed
            ' method.
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_direct_connected_ds", New Object() {company_id, company_key})
            ' A single DataSet sits at index 0; Nothing passes through the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; pair it with Endfensavo_get_running_orders_direct_connected_ds.
        ''' </summary>
        Public Function Beginfensavo_get_running_orders_direct_connected_ds(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_orders_direct_connected_ds", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the response is still pending, then casts the first result to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_running_orders_direct_connected_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_orders_direct_connected_dsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_running_orders_direct_connected_dsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is wired on the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_orders_direct_connected_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_running_orders_direct_connected_dsOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_direct_connected_dsOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_direct_connected_dsOperationCompleted
            End If
            ' Returns at once; the outcome comes back through
            ' fensavo_get_running_orders_direct_connected_dsCompleted.
            Me.InvokeAsync("fensavo_get_running_orders_direct_connected_ds", New Object() {company_id, company_key}, Me.fensavo_get_running_orders_direct_connected_dsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no handler is attached; otherwise hands subscribers the four
        ''' completion parts unchanged.
        ''' </summary>
        Private Sub Onfensavo_get_running_orders_direct_connected_dsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_orders_direct_connected_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_running_orders_direct_connected_dsCompleted(Me, New fensavo_get_running_orders_direct_connected_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds strPart_no as a third input; in the request it appears under the element name
        ''' strPart_no, taken from the parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_monitor_warehouse_locations", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_warehouse_locations(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Order is {company_id, company_key, strPart_no}; the part number is sent as given,
            ' with no trimming or validation in this method.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_warehouse_locations", New Object() {company_id, company_key, strPart_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same three inputs, followed by the callback and the state
        ''' object.
        ''' </summary>
        Public Function Beginfensavo_get_monitor_warehouse_locations(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_monitor_warehouse_locations", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from the matching Begin call and casts index 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_monitor_warehouse_locations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_warehouse_locationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
            Me.fensavo_get_monitor_warehouse_locationsAsync(company_id, company_key, strPart_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup followed by the asynchronous dispatch.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_warehouse_locationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
            If (Me.fensavo_get_monitor_warehouse_locationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_warehouse_locationsOperationCompleted = AddressOf Me.Onfensavo_get_monitor_warehouse_locationsOperationCompleted
            End If
            ' All three inputs go into the array in signature order, as in the blocking form.
            Me.InvokeAsync("fensavo_get_monitor_warehouse_locations", New Object() {company_id, company_key, strPart_no}, Me.fensavo_get_monitor_warehouse_locationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_monitor_warehouse_locationsCompleted only when someone has
        ''' subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_warehouse_locationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_monitor_warehouse_locationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_monitor_warehouse_locationsCompleted(Me, New fensavo_get_monitor_warehouse_locationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as fensavo_get_monitor_warehouse_locations (company id, key, part
        ''' number) but a different operation name and SOAPAction, so the two are separate server
        ''' operations with separate results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_monitor_batch", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_batch(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Three-element positional array matching this method's signature.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_batch", New Object() {company_id, company_key, strPart_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; the strPart_no value is placed third, just as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_monitor_batch(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_monitor_batch", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and rethrows any error raised by the request.
        ''' </summary>
        Public Function Endfensavo_get_monitor_batch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
            Me.fensavo_get_monitor_batchAsync(company_id, company_key, strPart_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created once, then InvokeAsync starts the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
            If (Me.fensavo_get_monitor_batchOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_batchOperationCompleted = AddressOf Me.Onfensavo_get_monitor_batchOperationCompleted
            End If
            ' The result is delivered only through fensavo_get_monitor_batchCompleted.
            Me.InvokeAsync("fensavo_get_monitor_batch", New Object() {company_id, company_key, strPart_no}, Me.fensavo_get_monitor_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips building args when there is no subscriber; otherwise copies the completion parts
        ''' into the typed event args.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_batchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_monitor_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_monitor_batchCompleted(Me, New fensavo_get_monitor_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no filter beyond company id and key, so the scrap code list returned is whatever
        ''' the service holds for that company.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_monitor_scrap_codes", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_scrap_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array; a third value added here without a matching parameter on this
            ' method would not line up with the method's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_scrap_codes", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half; pair with Endfensavo_get_monitor_scrap_codes.
        ''' </summary>
        Public Function Beginfensavo_get_monitor_scrap_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_monitor_scrap_codes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts index 0 of the EndInvoke array to DataSet, as the blocking form does.
        ''' </summary>
        Public Function Endfensavo_get_monitor_scrap_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_scrap_codesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_monitor_scrap_codesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion delegate on the first use only.
        ''' </summary>
        Public Overloads Sub fensavo_get_monitor_scrap_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_monitor_scrap_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_scrap_codesOperationCompleted = AddressOf Me.Onfensavo_get_monitor_scrap_codesOperationCompleted
            End If
            ' Returns at once; the outcome comes back through
            ' fensavo_get_monitor_scrap_codesCompleted.
            Me.InvokeAsync("fensavo_get_monitor_scrap_codes", New Object() {company_id, company_key}, Me.fensavo_get_monitor_scrap_codesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completed event only when handlers exist.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_scrap_codesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_monitor_scrap_codesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_monitor_scrap_codesCompleted(Me, New fensavo_get_monitor_scrap_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third input is strCard_no, sent under that element name; the method only forwards it
        ''' and returns the service's DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_material_reporting_info", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_material_reporting_info(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Order is {company_id, company_key, strCard_no}, matching the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_material_reporting_info", New Object() {company_id, company_key, strCard_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same three inputs ahead of the callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_material_reporting_info(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_material_reporting_info", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts the IAsyncResult from Beginfensavo_get_material_reporting_info and casts the
        ''' first result.
        ''' </summary>
        Public Function Endfensavo_get_material_reporting_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_material_reporting_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_get_material_reporting_infoAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then asynchronous dispatch.
        ''' </summary>
        Public Overloads Sub fensavo_get_material_reporting_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_material_reporting_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_material_reporting_infoOperationCompleted = AddressOf Me.Onfensavo_get_material_reporting_infoOperationCompleted
            End If
            ' Result delivered through fensavo_get_material_reporting_infoCompleted once the
            ' response arrives.
            Me.InvokeAsync("fensavo_get_material_reporting_info", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_material_reporting_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies results, error, cancel flag and user state into the typed args when subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_material_reporting_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_material_reporting_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_material_reporting_infoCompleted(Me, New fensavo_get_material_reporting_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two Date inputs are written as XML dateTime values; a Local Date carries the machine's
        ''' UTC offset, a Utc one is marked as UTC and an Unspecified one has no offset, so Kind
        ''' decides how the server reads the range. Nothing here checks that start_date precedes
        ''' stop_date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_statistics_stop_reason_start_and_stop_date_3_0", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_start_and_stop_date_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Five-element array; swapping start_date and stop_date would still compile, since
            ' both are Date, and would send the range reversed.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; the two dates keep their positions, fourth and fifth, before the callback
        ''' and state.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_reason_start_and_stop_date_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and casts index 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_start_and_stop_date_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate once, then starts the call with all five inputs.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted
            End If
            ' Returns immediately; the statistics arrive through
            ' fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Completed.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_start_and_stop_date_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when at least one handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_start_and_stop_date_3_0Completed(Me, New fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters by strMachine_id, sent under that element name; the parameter prefix differs
        ''' from machine_id in the statistics operation, and each name must match what its own
        ''' operation expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_scrap_reason_categories_by_machine", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_reason_categories_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Order is {company_id, company_key, strMachine_id}.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half; pair with Endfensavo_get_scrap_reason_categories_by_machine.
        ''' </summary>
        Public Function Beginfensavo_get_scrap_reason_categories_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the response if needed and casts index 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_scrap_reason_categories_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_reason_categories_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_get_scrap_reason_categories_by_machineAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion delegate on the first call only.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_reason_categories_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_scrap_reason_categories_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_reason_categories_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_scrap_reason_categories_by_machineOperationCompleted
            End If
            ' The result comes back only through
            ' fensavo_get_scrap_reason_categories_by_machineCompleted.
            Me.InvokeAsync("fensavo_get_scrap_reason_categories_by_machine", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_scrap_reason_categories_by_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed args from the raw completion when someone is subscribed; otherwise the
        ''' outcome is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_reason_categories_by_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_reason_categories_by_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_reason_categories_by_machineCompleted(Me, New fensavo_get_scrap_reason_categories_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
