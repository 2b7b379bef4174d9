' Client-side SOAP-over-HTTP calls for a set of remote operations, each reachable through up to
' four entry points that all end in the inherited SoapHttpClientProtocol. The blocking method goes
' through Invoke, the Begin/End pair through BeginInvoke and EndInvoke, and the ...Async overloads
' through InvokeAsync, whose completion runs a private On...OperationCompleted handler that raises
' the matching ...Completed event. The operation name string passed to the base class must equal
' the name of the proxy method carrying the SoapDocumentMethod attribute, because the base class
' looks that method up by name to learn how to serialize the call. Each object array must list the
' arguments in that method's parameter order, since they are mapped to the SOAP body by position.
' Completion delegates are cached in instance fields on first asynchronous use and shared by later
' calls on the same proxy instance.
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
        ''' Event-based entry point for the machine-id lookup. It returns at once, and the result
        ''' arrives later through the matching Completed event rather than as a return value.
        ''' userState is handed back unchanged in the event arguments, so a caller with several
        ''' calls in flight can tell which one finished.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_single_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal single_erp_resource As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance and then reused, so every
            ' later call skips this branch. To point completions at a different handler, this
            ' field must first be cleared.
            If (Me.fensavo_get_machine_id_from_single_erp_resourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_id_from_single_erp_resourceOperationCompleted = AddressOf Me.Onfensavo_get_machine_id_from_single_erp_resourceOperationCompleted
            End If
            ' InvokeAsync serializes the three arguments in this order and runs the HTTP exchange
            ' off the calling thread. When it ends, it calls the cached delegate with an
            ' InvokeCompletedEventArgs. The base class tracks the call as an asynchronous
            ' operation, so that callback is posted to the synchronization context current when
            ' this line ran; a UI caller therefore receives the event on its UI thread.
            Me.InvokeAsync("fensavo_get_machine_id_from_single_erp_resource", New Object() {company_id, company_key, single_erp_resource}, Me.fensavo_get_machine_id_from_single_erp_resourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per asynchronous call when the exchange ends, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_machine_id_from_single_erp_resourceOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the outcome, including any error, is dropped without notice.
            If (Not (Me.fensavo_get_machine_id_from_single_erp_resourceCompletedEvent) Is Nothing) Then
                ' The callback argument arrives typed as Object; the cast recovers Results, Error,
                ' Cancelled and UserState from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server fault or transport failure is not thrown here. It travels in
                ' invokeArgs.Error, so subscribers must check Error and Cancelled before using any
                ' result.
                RaiseEvent fensavo_get_machine_id_from_single_erp_resourceCompleted(Me, New fensavo_get_machine_id_from_single_erp_resourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the request and response namespaces, and
        ''' selects document/literal wrapped style. In that style the arguments are sent as child
        ''' elements of one wrapper element named after the operation. These values must agree with
        ''' the service's description for the request to be recognised.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_SF247_trace_record_created", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_SF247_trace_record_created(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String
            ' Blocking call that sends company_id, company_key and card_no in that order and waits
            ' for the reply. A SOAP fault from the server surfaces here as a SoapException, and an
            ' HTTP-level failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_is_SF247_trace_record_created", New Object() {company_id, company_key, card_no})
            ' The first element of the returned array holds the operation's return value; a nil
            ' string in the response comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. When the response is ready, callback runs on a
        ''' background thread, not on the caller's context, and asyncState is available on the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_is_SF247_trace_record_created(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_is_SF247_trace_record_created", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. If called before the
        ''' response arrives, it waits for it, and any failure of the call is rethrown here rather
        ''' than in Begin.
        ''' </summary>
        Public Function Endfensavo_is_SF247_trace_record_created(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so completions of several such
        ''' calls cannot be told apart by their state object.
        ''' </summary>
        Public Overloads Sub fensavo_is_SF247_trace_record_createdAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_is_SF247_trace_record_createdAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_is_SF247_trace_record_createdAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_is_SF247_trace_record_createdOperationCompleted Is Nothing) Then
                Me.fensavo_is_SF247_trace_record_createdOperationCompleted = AddressOf Me.Onfensavo_is_SF247_trace_record_createdOperationCompleted
            End If
            ' Sends the same three arguments in the same order as the blocking call, so the server
            ' receives an identical request body.
            Me.InvokeAsync("fensavo_is_SF247_trace_record_created", New Object() {company_id, company_key, card_no}, Me.fensavo_is_SF247_trace_record_createdOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_SF247_trace_record_createdOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the asynchronous result and any error are discarded.
            If (Not (Me.fensavo_is_SF247_trace_record_createdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result reaches subscribers only through this event; the ...Async methods
                ' return nothing.
                RaiseEvent fensavo_is_SF247_trace_record_createdCompleted(Me, New fensavo_is_SF247_trace_record_createdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Trace-record check that returns the server's answer as a String; the proxy passes it
        ''' through without interpreting it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_pallet_no_for_card", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_pallet_no_for_card(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Integer
            ' The pallet-number request carries the same three parameters as the trace-record
            ' check, but it is a distinct SOAP action with its own name.
            Dim results() As Object = Me.Invoke("fensavo_get_next_pallet_no_for_card", New Object() {company_id, company_key, card_no})
            ' CType unboxes the Integer from the result array. Had that element been Nothing, VB
            ' would convert it to 0 rather than throw, so a 0 pallet number could also mean an
            ' empty element.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_get_next_pallet_no_for_card(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array here must stay identical in content and order to the one in the
            ' blocking method, because both name the same operation.
            Return Me.BeginInvoke("fensavo_get_next_pallet_no_for_card", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_next_pallet_no_for_card(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion rule as the blocking call: the boxed Integer is unboxed, and a
            ' Nothing element would read as 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_next_pallet_no_for_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Delegates to the userState overload with Nothing, so the cached completion delegate
            ' is shared with it.
            Me.fensavo_get_next_pallet_no_for_cardAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_next_pallet_no_for_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_next_pallet_no_for_cardOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_pallet_no_for_cardOperationCompleted = AddressOf Me.Onfensavo_get_next_pallet_no_for_cardOperationCompleted
            End If
            ' The completion delegate is shared by every asynchronous pallet-number call on this
            ' instance; calls are distinguished only by userState.
            Me.InvokeAsync("fensavo_get_next_pallet_no_for_card", New Object() {company_id, company_key, card_no}, Me.fensavo_get_next_pallet_no_for_cardOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_next_pallet_no_for_cardOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_next_pallet_no_for_cardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, leaving
                ' interpretation of the returned Integer to the subscriber.
                RaiseEvent fensavo_get_next_pallet_no_for_cardCompleted(Me, New fensavo_get_next_pallet_no_for_cardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Batch information is returned as a DataSet and selected by material number and an
        ''' Integer connection type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info_generic", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_batch_info_generic(ByVal company_id As String, ByVal company_key As String, ByVal material_no As String, ByVal erp_connection_type As Integer) As System.Data.DataSet
            ' erp_connection_type is sent as the fourth element, as an XML integer. The array must
            ' hold exactly four items matching this method's parameters, or serialization fails.
            Dim results() As Object = Me.Invoke("fensavo_get_batch_info_generic", New Object() {company_id, company_key, material_no, erp_connection_type})
            ' The DataSet is rebuilt from the schema and data in the response XML. Its tables and
            ' columns are whatever the server sent, so nothing here guarantees that a table exists
            ' before a caller indexes it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_batch_info_generic(ByVal company_id As String, ByVal company_key As String, ByVal material_no As String, ByVal erp_connection_type As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant adds only callback and asyncState after the four operation
            ' arguments; those two are not sent to the server.
            Return Me.BeginInvoke("fensavo_get_batch_info_generic", New Object() {company_id, company_key, material_no, erp_connection_type}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_batch_info_generic(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure, so this cast runs only for a call that completed
            ' successfully.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_batch_info_genericAsync(ByVal company_id As String, ByVal company_key As String, ByVal material_no As String, ByVal erp_connection_type As Integer)
            ' Passes Nothing as userState; the caller then cannot match this completion to a
            ' particular material number.
            Me.fensavo_get_batch_info_genericAsync(company_id, company_key, material_no, erp_connection_type, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_batch_info_genericAsync(ByVal company_id As String, ByVal company_key As String, ByVal material_no As String, ByVal erp_connection_type As Integer, ByVal userState As Object)
            If (Me.fensavo_get_batch_info_genericOperationCompleted Is Nothing) Then
                Me.fensavo_get_batch_info_genericOperationCompleted = AddressOf Me.Onfensavo_get_batch_info_genericOperationCompleted
            End If
            ' The Integer argument is boxed into the object array and serialized exactly as in the
            ' synchronous call.
            Me.InvokeAsync("fensavo_get_batch_info_generic", New Object() {company_id, company_key, material_no, erp_connection_type}, Me.fensavo_get_batch_info_genericOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_batch_info_genericOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_batch_info_genericCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any DataSet in Results is handed to the subscriber as received; this handler
                ' neither reads nor checks it.
                RaiseEvent fensavo_get_batch_info_genericCompleted(Me, New fensavo_get_batch_info_genericCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tool-status query whose second parameter is sconnection, not company_key. The value
        ''' placed in that slot is sent to the server unchanged under that parameter's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF174_tool_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF174_tool_status(ByVal company_id As String, ByVal sconnection As String, ByVal tool_id As String) As Integer
            ' The array order company_id, sconnection, tool_id follows the parameter list.
            ' Swapping the two strings would still compile and serialize, but would send the
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_SF174_tool_status", New Object() {company_id, sconnection, tool_id})
            ' The status arrives as an Integer; under VB conversion rules a Nothing element would
            ' become 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_get_SF174_tool_status(ByVal company_id As String, ByVal sconnection As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous request is identical to the blocking one; only the way the result
            ' is collected differs.
            Return Me.BeginInvoke("fensavo_get_SF174_tool_status", New Object() {company_id, sconnection, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_SF174_tool_status(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke must receive the handle from Beginfensavo_get_SF174_tool_status; a handle
            ' from another operation's Begin call does not belong to this call.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_SF174_tool_statusAsync(ByVal company_id As String, ByVal sconnection As String, ByVal tool_id As String)
            ' Userless overload that forwards with Nothing, like the other operations' short
            ' overloads.
            Me.fensavo_get_SF174_tool_statusAsync(company_id, sconnection, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF174_tool_statusAsync(ByVal company_id As String, ByVal sconnection As String, ByVal tool_id As String, ByVal userState As Object)
            If (Me.fensavo_get_SF174_tool_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF174_tool_statusOperationCompleted = AddressOf Me.Onfensavo_get_SF174_tool_statusOperationCompleted
            End If
            ' The cached completion delegate is created on first use, so the first asynchronous
            ' tool-status call on an instance also initialises it.
            Me.InvokeAsync("fensavo_get_SF174_tool_status", New Object() {company_id, sconnection, tool_id}, Me.fensavo_get_SF174_tool_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF174_tool_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF174_tool_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status results, errors and cancellation reach the caller only through this
                ' event.
                RaiseEvent fensavo_get_SF174_tool_statusCompleted(Me, New fensavo_get_SF174_tool_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap-reason lookup for one machine, returned as a DataSet whose shape is set by the
        ''' server's response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrapreasons_for_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrapreasons_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' company_id, company_key and machine_id are sent in that order as wrapped literal
            ' elements.
            Dim results() As Object = Me.Invoke("fensavo_get_scrapreasons_for_machine", New Object() {company_id, company_key, machine_id})
            ' The cast assumes the first result element is a DataSet or Nothing. Any other type
            ' would make CType throw an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrapreasons_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke uses the operation name to find the serialization metadata of the
            ' attributed blocking method, so both methods must keep matching names.
            Return Me.BeginInvoke("fensavo_get_scrapreasons_for_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrapreasons_for_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrapreasons_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the userState overload with Nothing, sharing its cached completion
            ' delegate.
            Me.fensavo_get_scrapreasons_for_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scrapreasons_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_scrapreasons_for_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrapreasons_for_machineOperationCompleted = AddressOf Me.Onfensavo_get_scrapreasons_for_machineOperationCompleted
            End If
            ' Each scrap-reason request started this way completes through the same delegate and
            ' event; only userState separates concurrent calls.
            Me.InvokeAsync("fensavo_get_scrapreasons_for_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_scrapreasons_for_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scrapreasons_for_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrapreasons_for_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the DataSet in the raw Results array carried by the event
                ' arguments.
                RaiseEvent fensavo_get_scrapreasons_for_machineCompleted(Me, New fensavo_get_scrapreasons_for_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap-reason variant with an extra Boolean flag, exposed as a separate SOAP action
        ''' instead of as an overload of the three-argument call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrapreasons_for_machine_20_0_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrapreasons_for_machine_20_0_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolAll As Boolean) As System.Data.DataSet
            ' bolAll is sent as an XML boolean in the fourth position. Which server operation runs
            ' depends on which proxy method is called, not on the number of arguments, so the flag
            ' cannot be added to the three-argument call.
            Dim results() As Object = Me.Invoke("fensavo_get_scrapreasons_for_machine_20_0_5", New Object() {company_id, company_key, machine_id, bolAll})
            ' The result is cast to DataSet exactly as in the three-argument variant; any
            ' difference in the rows comes from the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrapreasons_for_machine_20_0_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolAll As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Boolean is boxed into the argument array alongside the three strings; callback
            ' and asyncState stay local.
            Return Me.BeginInvoke("fensavo_get_scrapreasons_for_machine_20_0_5", New Object() {company_id, company_key, machine_id, bolAll}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrapreasons_for_machine_20_0_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrapreasons_for_machine_20_0_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolAll As Boolean)
            ' Passes Nothing as userState, so the Boolean flag a completion belongs to cannot be
            ' read back from the event.
            Me.fensavo_get_scrapreasons_for_machine_20_0_5Async(company_id, company_key, machine_id, bolAll, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scrapreasons_for_machine_20_0_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolAll As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted = AddressOf Me.Onfensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted
            End If
            ' The four arguments keep the same order as in the blocking and Begin forms, so all
            ' three paths produce the same request body.
            Me.InvokeAsync("fensavo_get_scrapreasons_for_machine_20_0_5", New Object() {company_id, company_key, machine_id, bolAll}, Me.fensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrapreasons_for_machine_20_0_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event for this variant is separate from the three-argument scrap-reason
                ' event, so handlers attached to one never see the other's results.
                RaiseEvent fensavo_get_scrapreasons_for_machine_20_0_5Completed(Me, New fensavo_get_scrapreasons_for_machine_20_0_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Warehouse-location call that sends only the company pair and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_warehouselocation_from_monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_warehouselocation_from_monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The argument array has just two elements, matching the two parameters of this
            ' method.
            Dim results() As Object = Me.Invoke("fensavo_update_warehouselocation_from_monitor", New Object() {company_id, company_key})
            ' Whatever the server did with the request, the proxy only returns the DataSet from
            ' the response; no state is kept on the client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_warehouselocation_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous request has no operation data besides the company pair, so
            ' asyncState is the only way to attach caller context.
            Return Me.BeginInvoke("fensavo_update_warehouselocation_from_monitor", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_warehouselocation_from_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_warehouselocation_from_monitorAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState; concurrent calls cannot be told apart by state.
            Me.fensavo_update_warehouselocation_from_monitorAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_warehouselocation_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_update_warehouselocation_from_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_update_warehouselocation_from_monitorOperationCompleted = AddressOf Me.Onfensavo_update_warehouselocation_from_monitorOperationCompleted
            End If
            ' The shared completion delegate is installed on first use and reused by later calls.
            Me.InvokeAsync("fensavo_update_warehouselocation_from_monitor", New Object() {company_id, company_key}, Me.fensavo_update_warehouselocation_from_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_warehouselocation_from_monitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_warehouselocation_from_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, or the error in its place, reaches the caller only through this
                ' event.
                RaiseEvent fensavo_update_warehouselocation_from_monitorCompleted(Me, New fensavo_update_warehouselocation_from_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets a monitor warehouse location for record_no, sending sconnection in the fourth slot
        ''' and returning the server's Boolean answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_monitor_warehouselocation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_monitor_warehouselocation(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sconnection As String) As Boolean
            ' record_no goes as an XML integer between the company pair and sconnection; the order
            ' follows the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_set_monitor_warehouselocation", New Object() {company_id, company_key, record_no, sconnection})
            ' CType unboxes the Boolean. A Nothing element would convert to False, which the
            ' caller could not tell apart from a real False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_set_monitor_warehouselocation(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sconnection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same four values; asyncState stays on the client and is not
            ' transmitted.
            Return Me.BeginInvoke("fensavo_set_monitor_warehouselocation", New Object() {company_id, company_key, record_no, sconnection}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_set_monitor_warehouselocation(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking call, applied only after EndInvoke has
            ' rethrown any failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_set_monitor_warehouselocationAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sconnection As String)
            ' Short overload that fixes userState at Nothing and forwards all four operation
            ' arguments unchanged.
            Me.fensavo_set_monitor_warehouselocationAsync(company_id, company_key, record_no, sconnection, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_set_monitor_warehouselocationAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sconnection As String, ByVal userState As Object)
            If (Me.fensavo_set_monitor_warehouselocationOperationCompleted Is Nothing) Then
                Me.fensavo_set_monitor_warehouselocationOperationCompleted = AddressOf Me.Onfensavo_set_monitor_warehouselocationOperationCompleted
            End If
            ' Integer and String arguments are boxed together in one object array in parameter
            ' order.
            Me.InvokeAsync("fensavo_set_monitor_warehouselocation", New Object() {company_id, company_key, record_no, sconnection}, Me.fensavo_set_monitor_warehouselocationOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_monitor_warehouselocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_monitor_warehouselocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean inside Results and must check Error first,
                ' because a failed call carries no usable value.
                RaiseEvent fensavo_set_monitor_warehouselocationCompleted(Me, New fensavo_set_monitor_warehouselocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text lookup for a machine, returned as one String that the proxy passes through without
        ''' parsing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf256_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf256_texts(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Sends the same three-value shape as the scrap-reason lookup, company_id, company_key
            ' and machine_id, under a different operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_sf256_texts", New Object() {company_id, company_key, machine_id})
            ' A nil string in the response yields Nothing, so callers should handle a Nothing
            ' result.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_sf256_texts(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_sf256_texts", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_sf256_texts(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast here matches the blocking method's, so both paths return the same value for
            ' the same response.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_sf256_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_sf256_textsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_sf256_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_sf256_textsOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf256_textsOperationCompleted = AddressOf Me.Onfensavo_get_sf256_textsOperationCompleted
            End If
            ' Completion is routed through the cached delegate to the private handler below, which
            ' raises the text-lookup event.
            Me.InvokeAsync("fensavo_get_sf256_texts", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_sf256_textsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sf256_textsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf256_textsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result is passed through in the event arguments without conversion.
                RaiseEvent fensavo_get_sf256_textsCompleted(Me, New fensavo_get_sf256_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Special-character lookup keyed only by the company pair, returning a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_eTouch_special_characters", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_eTouch_special_characters(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element argument array matching the two parameters; no machine or record
            ' identifies the request.
            Dim results() As Object = Me.Invoke("fensavo_get_eTouch_special_characters", New Object() {company_id, company_key})
            ' The DataSet's tables come entirely from the response. An empty DataSet and Nothing
            ' are different outcomes, and the caller must handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_eTouch_special_characters(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the same two-argument request; the callback runs when the response is
            ' ready.
            Return Me.BeginInvoke("fensavo_get_eTouch_special_characters", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_eTouch_special_characters(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_eTouch_special_charactersAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_eTouch_special_charactersAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_eTouch_special_charactersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_eTouch_special_charactersOperationCompleted Is Nothing) Then
                Me.fensavo_get_eTouch_special_charactersOperationCompleted = AddressOf Me.Onfensavo_get_eTouch_special_charactersOperationCompleted
            End If
            ' The shared completion delegate is created once, then reused for every
            ' special-character request on this instance.
            Me.InvokeAsync("fensavo_get_eTouch_special_characters", New Object() {company_id, company_key}, Me.fensavo_get_eTouch_special_charactersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_eTouch_special_charactersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_eTouch_special_charactersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches the caller only through this event, with Error set instead
                ' if the call failed.
                RaiseEvent fensavo_get_eTouch_special_charactersCompleted(Me, New fensavo_get_eTouch_special_charactersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reset operation takes only company_id and reports its outcome as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/reset_SF_buffer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function reset_SF_buffer(ByVal company_id As String) As Boolean
            ' The single company_id is the only element of the request body; no key or connection
            ' string is sent with it.
            Dim results() As Object = Me.Invoke("reset_SF_buffer", New Object() {company_id})
            ' A True or False answer is unboxed as sent; a Nothing element would read as False
            ' under VB conversion rules.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
