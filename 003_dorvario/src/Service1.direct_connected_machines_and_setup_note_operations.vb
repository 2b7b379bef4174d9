' Exposes the operations of a remote SOAP web service as methods on the Service1 client class,
' which inherits SoapHttpClientProtocol. An operation can be reached in up to three ways: a
' blocking method that calls Invoke and casts the first element of the result array, a Begin/End
' pair built on BeginInvoke and EndInvoke, and an event-based ...Async method built on
' InvokeAsync. The Async path stores a per-operation completion delegate in a field the first time
' it runs. That delegate points at a private On...OperationCompleted handler, which unpacks
' InvokeCompletedEventArgs and raises the matching ...Completed event. Most calls send a
' company_id and company_key pair first, followed by operation-specific values, and get back a
' DataSet, a String, a String array or a Boolean.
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
        ''' Completion handler for the stop-code monitor-part operation. InvokeAsync hands it an
        ''' InvokeCompletedEventArgs boxed as Object, which is why the parameter is typed loosely
        ''' and cast inside.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_part_by_stop_codeOperationCompleted(ByVal arg As Object)
            ' In VB the XxxEvent name is the hidden backing field of event Xxx, and it is Nothing
            ' while no handler is attached. This test skips building event args that nobody would
            ' receive.
            If (Not (Me.fensavo_get_monitor_part_by_stop_codeCompletedEvent) Is Nothing) Then
                ' The cast depends on arg being the InvokeCompletedEventArgs that InvokeAsync
                ' passes. Calling this handler with anything else would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the whole returned object array, not its first element, so the typed
                ' event args are left to pick out the value. Error, Cancelled and UserState are
                ' forwarded unchanged so subscribers can detect faults and tell concurrent calls
                ' apart.
                RaiseEvent fensavo_get_monitor_part_by_stop_codeCompleted(Me, New fensavo_get_monitor_part_by_stop_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction value, split over two lines with &amp; _. The
        ''' joined string must match the server's action exactly, so edit both halves together.
        ''' Literal use with Wrapped style sends the parameters as child elements of a single
        ''' element named after the operation, in RequestNamespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_running_orders_direct_co"& _ 
            "nnected", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_running_orders_direct_connected(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke looks this method up by the name string to read its attribute and parameter
            ' metadata, so the string must equal the method's own name. The array must list values
            ' in parameter order. The call blocks until the reply arrives and throws a
            ' SoapException when the server returns a fault.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_running_orders_direct_connected", New Object() {company_id, company_key})
            ' results(0) holds the operation's return value. CType passes Nothing through, so a
            ' nil reply reaches the caller as Nothing rather than an empty DataSet, and callers
            ' should check before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the reply arrives, and
        ''' asyncState is carried on the returned IAsyncResult. The result can only be read by
        ''' handing that IAsyncResult to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_machines_running_orders_direct_connected(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machines_running_orders_direct_connected", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_get_machines_running_orders_direct_connected(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running. Transport errors and SOAP faults are
            ' thrown here rather than from Begin, so the try/catch belongs around this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the completion event cannot be
        ''' matched to a specific call by its state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_running_orders_direct_connectedAsync( _
                    ByVal company_id As String,  _
                    ByVal company_key As String)
            Me.fensavo_get_machines_running_orders_direct_connectedAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machines_running_orders_direct_connectedAsync( _
                    ByVal company_id As String,  _
                    ByVal company_key As String,  _
                    ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later calls
            ' reuse the same SendOrPostCallback instead of allocating a new one each time.
            If (Me.fensavo_get_machines_running_orders_direct_connectedOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_running_orders_direct_connectedOperationCompleted = AddressOf Me.Onfensavo_get_machines_running_orders_direct_connectedOperationCompleted
            End If
            ' InvokeAsync returns at once and reports completion through the AsyncOperation it
            ' captures. The handler therefore runs on the caller's synchronization context, for
            ' example the UI thread when the call was started from one.
            Me.InvokeAsync("fensavo_get_machines_running_orders_direct_connected", New Object() {company_id, company_key}, Me.fensavo_get_machines_running_orders_direct_connectedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the running-orders completed event only when a subscriber exists. The DataSet
        ''' stays inside the forwarded Results array for the typed event args to expose.
        ''' </summary>
        Private Sub Onfensavo_get_machines_running_orders_direct_connectedOperationCompleted(ByVal arg As Object)
            ' Same guard as the other handlers: with no subscriber, the completion is dropped
            ' silently, including any error it carried.
            If (Not (Me.fensavo_get_machines_running_orders_direct_connectedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machines_running_orders_direct_connectedCompleted(Me, New fensavo_get_machines_running_orders_direct_connectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only card_no is sent. Unlike most operations here, no company_id or company_key goes
        ''' with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_card_no(ByVal card_no As String) As String
            ' The argument array has one element because the signature has one parameter. Adding a
            ' parameter means changing the signature, this array and the Begin and Async arrays
            ' together, or the request and the method metadata will disagree.
            Dim results() As Object = Me.Invoke("fensavo_get_next_card_no", New Object() {card_no})
            ' A reply that is not a string would make this cast throw InvalidCastException. A nil
            ' reply comes back as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the card number lookup. Pair it with Endfensavo_get_next_card_no to
        ''' get the string.
        ''' </summary>
        Public Function Beginfensavo_get_next_card_no(ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_next_card_no", New Object() {card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the request started by the Begin call and returns its string
        ''' result.
        ''' </summary>
        Public Function Endfensavo_get_next_card_no(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the card number lookup with no user state attached.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_card_noAsync(ByVal card_no As String)
            Me.fensavo_get_next_card_noAsync(card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The result arrives through fensavo_get_next_card_noCompleted rather
        ''' than as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_card_noAsync(ByVal card_no As String, ByVal userState As Object)
            ' The delegate field is filled on the first call only. Resetting it to Nothing would
            ' just cause it to be recreated on the next call.
            If (Me.fensavo_get_next_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_card_noOperationCompleted = AddressOf Me.Onfensavo_get_next_card_noOperationCompleted
            End If
            ' The single-element array mirrors the blocking call, so both paths put the same body
            ' on the wire.
            Me.InvokeAsync("fensavo_get_next_card_no", New Object() {card_no}, Me.fensavo_get_next_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous card number request finishes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_next_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_next_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises the event, with invokeArgs.Error set, so subscribers
                ' must check Error before using the result.
                RaiseEvent fensavo_get_next_card_noCompleted(Me, New fensavo_get_next_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' start_time and end_time are Date values serialized as xs:dateTime elements. Their
        ''' positions in the argument array decide which element receives which value, so the order
        ''' must stay aligned with the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF16_OPE_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF16_OPE_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date) As System.Data.DataSet
            ' Five values go in signature order: company_id, company_key, machine_id, then the two
            ' dates.
            Dim results() As Object = Me.Invoke("fensavo_get_SF16_OPE_data", New Object() {company_id, company_key, machine_id, start_time, end_time})
            ' The DataSet is rebuilt from the schema and data in the reply. CType passes Nothing
            ' through when the reply is nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form repeats the same five arguments before callback and asyncState. Changing
        ''' the operation means updating this array as well as the blocking one.
        ''' </summary>
        Public Function Beginfensavo_get_SF16_OPE_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF16_OPE_data", New Object() {company_id, company_key, machine_id, start_time, end_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the request identified by asyncResult, or throws the fault that
        ''' request produced.
        ''' </summary>
        Public Function Endfensavo_get_SF16_OPE_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF16_OPE_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date)
            Me.fensavo_get_SF16_OPE_dataAsync(company_id, company_key, machine_id, start_time, end_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caller-chosen userState comes back unchanged in the completed event args, which lets
        ''' overlapping requests for different machines or ranges be told apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF16_OPE_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date, ByVal userState As Object)
            ' The delegate is created lazily and then shared by every later SF16 call on this
            ' instance.
            If (Me.fensavo_get_SF16_OPE_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF16_OPE_dataOperationCompleted = AddressOf Me.Onfensavo_get_SF16_OPE_dataOperationCompleted
            End If
            ' This uses the same argument order as the blocking call. Completion goes through the
            ' handler cached in fensavo_get_SF16_OPE_dataOperationCompleted.
            Me.InvokeAsync("fensavo_get_SF16_OPE_data", New Object() {company_id, company_key, machine_id, start_time, end_time}, Me.fensavo_get_SF16_OPE_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion argument into
        ''' fensavo_get_SF16_OPE_dataCompletedEventArgs and raises the event when someone is
        ''' listening.
        ''' </summary>
        Private Sub Onfensavo_get_SF16_OPE_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF16_OPE_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed through as received, so subscribers can tell a cancelled
                ' request from one that returned data.
                RaiseEvent fensavo_get_SF16_OPE_dataCompleted(Me, New fensavo_get_SF16_OPE_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split with &amp; _. The two pieces must join to exactly the
        ''' action the server expects, so any edit must keep the concatenation intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_picking_list_after_printing_pa"& _ 
            "llet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_picking_list_after_printing_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_name_Monitor As String, ByVal strMonitor_message As String, ByVal machine_id As String) As String
            ' The arguments are company_id, company_key, the machine name, the monitor message and
            ' machine_id. Here machine_id comes last instead of right after the key as in other
            ' calls, so keep positions matched to the signature when editing.
            Dim results() As Object = Me.Invoke("fensavo_create_picking_list_after_printing_pallet_flag", New Object() {company_id, company_key, strMachine_name_Monitor, strMonitor_message, machine_id})
            ' The reply is returned as the server's string. CType throws if it is another type and
            ' yields Nothing for a nil reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The argument list matches the blocking call exactly, followed by callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_create_picking_list_after_printing_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_name_Monitor As String, ByVal strMonitor_message As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_picking_list_after_printing_pallet_flag", New Object() {company_id, company_key, strMachine_name_Monitor, strMonitor_message, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the string reply for the picking-list request, and throws here if that request
        ''' failed.
        ''' </summary>
        Public Function Endfensavo_create_picking_list_after_printing_pallet_flag(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, which leaves the completion event without a way to identify
        ''' this particular request.
        ''' </summary>
        Public Overloads Sub fensavo_create_picking_list_after_printing_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_name_Monitor As String, ByVal strMonitor_message As String, ByVal machine_id As String)
            Me.fensavo_create_picking_list_after_printing_pallet_flagAsync(company_id, company_key, strMachine_name_Monitor, strMonitor_message, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based picking-list call. The string result is delivered through
        ''' fensavo_create_picking_list_after_printing_pallet_flagCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_create_picking_list_after_printing_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_name_Monitor As String, ByVal strMonitor_message As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is built once per instance and cached for later calls.
            If (Me.fensavo_create_picking_list_after_printing_pallet_flagOperationCompleted Is Nothing) Then
                Me.fensavo_create_picking_list_after_printing_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_create_picking_list_after_printing_pallet_flagOperationCompleted
            End If
            ' The array must list the same five values in the same order as the blocking Invoke,
            ' or the two paths would send different requests.
            Me.InvokeAsync("fensavo_create_picking_list_after_printing_pallet_flag", New Object() {company_id, company_key, strMachine_name_Monitor, strMonitor_message, machine_id}, Me.fensavo_create_picking_list_after_printing_pallet_flagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler attached by the Async method above. It turns the boxed completion data into the
        ''' operation's typed event args.
        ''' </summary>
        Private Sub Onfensavo_create_picking_list_after_printing_pallet_flagOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_picking_list_after_printing_pallet_flagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all forwarded, so a failed
                ' picking-list request reaches subscribers through Error rather than as an
                ' exception.
                RaiseEvent fensavo_create_picking_list_after_printing_pallet_flagCompleted(Me, New fensavo_create_picking_list_after_printing_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style names each request element after its parameter, so the parameter names
        ''' here are part of the wire contract with the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_calendar_time_between_dates", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_calendar_time_between_dates(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal end_time As Date) As String()
            ' Because the element names come from the parameter names, start_date and end_time
            ' must stay as spelled even though they follow different patterns. Renaming either
            ' would change the XML the server receives.
            Dim results() As Object = Me.Invoke("fensavo_get_calendar_time_between_dates", New Object() {company_id, company_key, machine_id, start_date, end_time})
            ' The reply is an array of strings. CType needs the deserialized object to be a String
            ' array, and a nil reply gives Nothing, so check before reading Length or indexing.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The string array is obtained later from
        ''' Endfensavo_get_calendar_time_between_dates.
        ''' </summary>
        Public Function Beginfensavo_get_calendar_time_between_dates(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal end_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_calendar_time_between_dates", New Object() {company_id, company_key, machine_id, start_date, end_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String array for the request identified by asyncResult, or throws its fault.
        ''' </summary>
        Public Function Endfensavo_get_calendar_time_between_dates(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_calendar_time_between_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal end_time As Date)
            Me.fensavo_get_calendar_time_between_datesAsync(company_id, company_key, machine_id, start_date, end_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arguments are the same five as the blocking call, with the caller's userState
        ''' appended for the completion event.
        ''' </summary>
        Public Overloads Sub fensavo_get_calendar_time_between_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal end_time As Date, ByVal userState As Object)
            ' Lazy creation of the completion delegate, shared by later calls on the same
            ' instance.
            If (Me.fensavo_get_calendar_time_between_datesOperationCompleted Is Nothing) Then
                Me.fensavo_get_calendar_time_between_datesOperationCompleted = AddressOf Me.Onfensavo_get_calendar_time_between_datesOperationCompleted
            End If
            ' Completion is reported through the cached delegate on the context captured when the
            ' call began.
            Me.InvokeAsync("fensavo_get_calendar_time_between_dates", New Object() {company_id, company_key, machine_id, start_date, end_time}, Me.fensavo_get_calendar_time_between_datesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the calendar-time completed event. The string array stays inside Results for the
        ''' typed args to expose.
        ''' </summary>
        Private Sub Onfensavo_get_calendar_time_between_datesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_calendar_time_between_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so an empty or missing array must be
                ' read together with those flags.
                RaiseEvent fensavo_get_calendar_time_between_datesCompleted(Me, New fensavo_get_calendar_time_between_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation returns a Boolean for a single machine, identified by machine_id together
        ''' with the company pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_direct_connected", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_direct_connected(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Three arguments, in signature order: company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_direct_connected", New Object() {company_id, company_key, machine_id})
            ' CType unboxes the Boolean. If results(0) were Nothing, VB's CType would yield False
            ' instead of throwing, so a missing value reads the same as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the direct-connection check.
        ''' </summary>
        Public Function Beginfensavo_get_machine_direct_connected(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_direct_connected", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unboxes the Boolean from the finished request, with the same Nothing-to-False behaviour
        ''' as the blocking call.
        ''' </summary>
        Public Function Endfensavo_get_machine_direct_connected(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the check with no user state, so its completion cannot be matched to a call by
        ''' state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_direct_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_machine_direct_connectedAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The Boolean arrives through
        ''' fensavo_get_machine_direct_connectedCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_direct_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is cached after its first creation.
            If (Me.fensavo_get_machine_direct_connectedOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_direct_connectedOperationCompleted = AddressOf Me.Onfensavo_get_machine_direct_connectedOperationCompleted
            End If
            ' The argument array mirrors the blocking call, so both paths send the same request.
            Me.InvokeAsync("fensavo_get_machine_direct_connected", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_direct_connectedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the direct-connection check.
        ''' </summary>
        Private Sub Onfensavo_get_machine_direct_connectedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_direct_connectedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed check still raises the event. Subscribers should read Error before
                ' trusting the Boolean, which would otherwise show only its default.
                RaiseEvent fensavo_get_machine_direct_connectedCompleted(Me, New fensavo_get_machine_direct_connectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' qty is an Integer, so it is serialized as a 32-bit xs:int element. Values outside that
        ''' range cannot be passed through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_add_to_my_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_to_my_qty(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal qty As Integer) As String
            ' The array order is company_id, company_key, strMachine_id, qty. The server reply is
            ' returned as a string.
            Dim results() As Object = Me.Invoke("fensavo_add_to_my_qty", New Object() {company_id, company_key, strMachine_id, qty})
            ' Returns Nothing for a nil reply and throws InvalidCastException for a non-string
            ' one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four values, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_add_to_my_qty(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal qty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_add_to_my_qty", New Object() {company_id, company_key, strMachine_id, qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the reply string for the quantity request, or throws the fault it produced.
        ''' </summary>
        Public Function Endfensavo_add_to_my_qty(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Overlapping quantity calls cannot be matched to their
        ''' results by state this way.
        ''' </summary>
        Public Overloads Sub fensavo_add_to_my_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal qty As Integer)
            Me.fensavo_add_to_my_qtyAsync(company_id, company_key, strMachine_id, qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in the completion event args, which lets a
        ''' caller match each reply to the quantity it sent.
        ''' </summary>
        Public Overloads Sub fensavo_add_to_my_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal qty As Integer, ByVal userState As Object)
            ' The completion delegate is created once and reused for every later quantity call on
            ' this instance.
            If (Me.fensavo_add_to_my_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_add_to_my_qtyOperationCompleted = AddressOf Me.Onfensavo_add_to_my_qtyOperationCompleted
            End If
            ' Completion goes through the delegate field set just above.
            Me.InvokeAsync("fensavo_add_to_my_qty", New Object() {company_id, company_key, strMachine_id, qty}, Me.fensavo_add_to_my_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the quantity operation. It runs on the context captured when
        ''' fensavo_add_to_my_qtyAsync was called.
        ''' </summary>
        Private Sub Onfensavo_add_to_my_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_add_to_my_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results array and status to the typed args and event subscribers.
                RaiseEvent fensavo_add_to_my_qtyCompleted(Me, New fensavo_add_to_my_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the company pair together with card_no. The companion fensavo_get_next_card_no
        ''' sends card_no alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_pg", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_pg(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String
            ' Three values are sent in signature order: company_id, company_key, card_no.
            Dim results() As Object = Me.Invoke("fensavo_get_next_pg", New Object() {company_id, company_key, card_no})
            ' Returns the reply string as is. Nothing means the reply carried no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. Read the string with Endfensavo_get_next_pg.
        ''' </summary>
        Public Function Beginfensavo_get_next_pg(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_next_pg", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the string for the request identified by asyncResult.
        ''' </summary>
        Public Function Endfensavo_get_next_pg(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_pgAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_next_pgAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The string arrives through fensavo_get_next_pgCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_pgAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' The delegate is created on first use and cached in a field.
            If (Me.fensavo_get_next_pgOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_pgOperationCompleted = AddressOf Me.Onfensavo_get_next_pgOperationCompleted
            End If
            ' The array matches the blocking call's argument order.
            Me.InvokeAsync("fensavo_get_next_pg", New Object() {company_id, company_key, card_no}, Me.fensavo_get_next_pgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for fensavo_get_next_pgAsync.
        ''' </summary>
        Private Sub Onfensavo_get_next_pgOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_next_pgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded, so a failed request reaches subscribers as data on the event
                ' args rather than as a thrown exception.
                RaiseEvent fensavo_get_next_pgCompleted(Me, New fensavo_get_next_pgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only artnr, with no company pair. The reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_storage_log", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_storage_log(ByVal artnr As String) As System.Data.DataSet
            ' The single-element array follows the one-parameter signature.
            Dim results() As Object = Me.Invoke("fensavo_get_storage_log", New Object() {artnr})
            ' A nil reply gives Nothing, so check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the storage log request.
        ''' </summary>
        Public Function Beginfensavo_get_storage_log(ByVal artnr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_storage_log", New Object() {artnr}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows failures from the Begin call's request and returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_storage_log(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_storage_logAsync(ByVal artnr As String)
            Me.fensavo_get_storage_logAsync(artnr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The DataSet arrives through fensavo_get_storage_logCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_storage_logAsync(ByVal artnr As String, ByVal userState As Object)
            ' Lazy creation of the cached completion delegate.
            If (Me.fensavo_get_storage_logOperationCompleted Is Nothing) Then
                Me.fensavo_get_storage_logOperationCompleted = AddressOf Me.Onfensavo_get_storage_logOperationCompleted
            End If
            ' Sends artnr alone, the same as the blocking call.
            Me.InvokeAsync("fensavo_get_storage_log", New Object() {artnr}, Me.fensavo_get_storage_logOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the storage log request.
        ''' </summary>
        Private Sub Onfensavo_get_storage_logOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_storage_logCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results and status. The typed args expose the DataSet.
                RaiseEvent fensavo_get_storage_logCompleted(Me, New fensavo_get_storage_logCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' note is free text. XmlSerializer escapes characters such as &amp; and &lt; when writing
        ''' the element, so callers need not escape them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_setup_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_setup_note(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal note As String) As String
            ' The array order is company_id, company_key, strMachine_id, note.
            Dim results() As Object = Me.Invoke("fensavo_update_setup_note", New Object() {company_id, company_key, strMachine_id, note})
            ' Returns the server's reply string, or Nothing for a nil reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_setup_note(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_setup_note", New Object() {company_id, company_key, strMachine_id, note}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the reply for the setup-note update, or throws the fault it produced.
        ''' </summary>
        Public Function Endfensavo_update_setup_note(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent note updates cannot be told apart in their
        ''' completion events.
        ''' </summary>
        Public Overloads Sub fensavo_update_setup_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal note As String)
            Me.fensavo_update_setup_noteAsync(company_id, company_key, strMachine_id, note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the setup-note update.
        ''' </summary>
        Public Overloads Sub fensavo_update_setup_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal note As String, ByVal userState As Object)
            ' The completion delegate is cached after its first creation.
            If (Me.fensavo_update_setup_noteOperationCompleted Is Nothing) Then
                Me.fensavo_update_setup_noteOperationCompleted = AddressOf Me.Onfensavo_update_setup_noteOperationCompleted
            End If
            ' The argument array mirrors the blocking update call.
            Me.InvokeAsync("fensavo_update_setup_note", New Object() {company_id, company_key, strMachine_id, note}, Me.fensavo_update_setup_noteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the setup-note update.
        ''' </summary>
        Private Sub Onfensavo_update_setup_noteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_setup_noteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the event, so subscribers must check them before
                ' treating the update as done.
                RaiseEvent fensavo_update_setup_noteCompleted(Me, New fensavo_update_setup_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the company pair and gets the setup codes back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_setup_codes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array follows the signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_codes", New Object() {company_id, company_key})
            ' CType passes a nil reply through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. Read the DataSet with Endfensavo_get_setup_codes.
        ''' </summary>
        Public Function Beginfensavo_get_setup_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setup_codes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the request if needed and rethrows any fault from it.
        ''' </summary>
        Public Function Endfensavo_get_setup_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_setup_codesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setup_codesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The userState comes back in the completion event args so the caller
        ''' can tell overlapping setup-code requests apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_setup_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_codesOperationCompleted = AddressOf Me.Onfensavo_get_setup_codesOperationCompleted
            End If
            ' Completion is delivered through the handler cached in
            ' fensavo_get_setup_codesOperationCompleted, set just above on first use.
            Me.InvokeAsync("fensavo_get_setup_codes", New Object() {company_id, company_key}, Me.fensavo_get_setup_codesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
