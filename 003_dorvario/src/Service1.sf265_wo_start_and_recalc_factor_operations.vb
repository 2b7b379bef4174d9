' Client-side proxy members that call remote SOAP web-service operations, each through up to three
' call styles: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based
' ...Async method that reports back through a ...Completed event. Every style packs the arguments
' into an Object array in the order the service declares them. It passes that array to the
' inherited SoapHttpClientProtocol machinery under the operation's name and reads the one return
' value from slot 0 of the reply array. The event-based style keeps one lazily created callback
' field per operation. A private handler per operation turns the raw InvokeCompletedEventArgs into
' a typed args object before raising the event.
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
        ''' Starts reset_SF_buffer without blocking and returns the IAsyncResult that must later go
        ''' to Endreset_SF_buffer; unlike the other operations here, only company_id travels in the
        ''' request array, so the server receives no company_key for this call.
        ''' </summary>
        Public Function Beginreset_SF_buffer(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("reset_SF_buffer", New Object() {company_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the reply if it has not yet arrived and rethrows any SOAP fault or
        ''' transport error from the call; the reply slot is then unboxed, and by Visual Basic
        ''' conversion rules a Nothing slot becomes False rather than throwing.
        ''' </summary>
        Public Function Endreset_SF_buffer(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers of
        ''' reset_SF_bufferCompleted cannot tell two overlapping calls apart by their state object.
        ''' </summary>
        Public Overloads Sub reset_SF_bufferAsync(ByVal company_id As String)
            Me.reset_SF_bufferAsync(company_id, Nothing)
        End Sub
        
        Public Overloads Sub reset_SF_bufferAsync(ByVal company_id As String, ByVal userState As Object)
            ' The callback delegate is built on first use and then reused by every later call, so
            ' all async calls of this operation route their completion through the same handler
            ' instance.
            If (Me.reset_SF_bufferOperationCompleted Is Nothing) Then
                Me.reset_SF_bufferOperationCompleted = AddressOf Me.Onreset_SF_bufferOperationCompleted
            End If
            ' InvokeAsync returns at once; the completion delegate is later run through the
            ' synchronization context that was current here, so a call started on a UI thread
            ' raises its Completed event back on that thread.
            Me.InvokeAsync("reset_SF_buffer", New Object() {company_id}, Me.reset_SF_bufferOperationCompleted, userState)
        End Sub
        
        Private Sub Onreset_SF_bufferOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to reset_SF_bufferCompleted, the finished call is
            ' dropped without notice, including any error it carried; attach the handler before
            ' starting the call to see failures.
            If (Not (Me.reset_SF_bufferCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class hands its completion callback an
                ' InvokeCompletedEventArgs, which already carries the reply array, the error, the
                ' cancel flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent reset_SF_bufferCompleted(Me, New reset_SF_bufferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must match the service's
        ''' published contract exactly. With literal use and wrapped parameters, each parameter name
        ''' becomes an XML element name, so renaming company_id, company_key or p_order here changes
        ''' the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF262_adjust_scrap_wo_end", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF262_adjust_scrap_wo_end(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As String
            ' The array order is the wire order; for p_order 1234 the request is built from
            ' {company_id, company_key, 1234}, and swapping the two strings would send each value
            ' under the wrong element.
            Dim results() As Object = Me.Invoke("fensavo_SF262_adjust_scrap_wo_end", New Object() {company_id, company_key, p_order})
            ' The service answers with a string; a nil reply arrives as Nothing, so callers that
            ' parse or compare the text must handle that case.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF262_adjust_scrap_wo_end(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request array as the blocking call; the callback, if given, runs when the reply
            ' is in, and asyncState comes back on the returned IAsyncResult for the caller's own
            ' bookkeeping.
            Return Me.BeginInvoke("fensavo_SF262_adjust_scrap_wo_end", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF262_adjust_scrap_wo_end(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult produced by Beginfensavo_SF262_adjust_scrap_wo_end on
            ' this same proxy; any fault raised by the server surfaces here, not at the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_SF262_adjust_scrap_wo_endAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
            Me.fensavo_SF262_adjust_scrap_wo_endAsync(company_id, company_key, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF262_adjust_scrap_wo_endAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
            ' Lazy one-time creation of the completion callback, shared by the three-argument
            ' overload above since that overload forwards here with a Nothing userState.
            If (Me.fensavo_SF262_adjust_scrap_wo_endOperationCompleted Is Nothing) Then
                Me.fensavo_SF262_adjust_scrap_wo_endOperationCompleted = AddressOf Me.Onfensavo_SF262_adjust_scrap_wo_endOperationCompleted
            End If
            ' The userState passed here is carried unchanged to the Completed event, which is how
            ' a caller with several outstanding scrap adjustments can match each reply to its
            ' order.
            Me.InvokeAsync("fensavo_SF262_adjust_scrap_wo_end", New Object() {company_id, company_key, p_order}, Me.fensavo_SF262_adjust_scrap_wo_endOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF262_adjust_scrap_wo_endOperationCompleted(ByVal arg As Object)
            ' Guard against raising an event with no subscribers; without it, RaiseEvent would be
            ' a no-op anyway, but the args object would be built for nothing.
            If (Not (Me.fensavo_SF262_adjust_scrap_wo_endCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full Results array is handed to the typed args class, which reads the string
                ' result from it; Error and Cancelled are forwarded so handlers can check them
                ' before using the result.
                RaiseEvent fensavo_SF262_adjust_scrap_wo_endCompleted(Me, New fensavo_SF262_adjust_scrap_wo_endCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name is split across two string literals joined with &amp;; the joined text
        ''' must stay identical to the operation name passed to Invoke below or the server will not
        ''' route the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/update_cancellation_status_to_transferred_by_se"& _ 
            "tting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update_cancellation_status_to_transferred_by_setting(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Only the two company credentials are sent; the operation takes no further input, so
            ' whatever it changes on the server is chosen there, not by this client.
            Dim results() As Object = Me.Invoke("update_cancellation_status_to_transferred_by_setting", New Object() {company_id, company_key})
            ' A Boolean reply; a nil value converts to False, which a caller cannot tell apart
            ' from a genuine False answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginupdate_cancellation_status_to_transferred_by_setting(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the same two-argument request; the returned IAsyncResult is the only
            ' handle for fetching the Boolean later through the matching End method.
            Return Me.BeginInvoke("update_cancellation_status_to_transferred_by_setting", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endupdate_cancellation_status_to_transferred_by_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until completion when called before the reply has arrived, so calling it
            ' right after Begin gives the same waiting behaviour as the blocking method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub update_cancellation_status_to_transferred_by_settingAsync(ByVal company_id As String, ByVal company_key As String)
            Me.update_cancellation_status_to_transferred_by_settingAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub update_cancellation_status_to_transferred_by_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Assigned once per proxy instance; because the field is reused, every async call of
            ' this operation shares the private handler below.
            If (Me.update_cancellation_status_to_transferred_by_settingOperationCompleted Is Nothing) Then
                Me.update_cancellation_status_to_transferred_by_settingOperationCompleted = AddressOf Me.Onupdate_cancellation_status_to_transferred_by_settingOperationCompleted
            End If
            ' Passing the same userState object to two calls that are still running is not a way
            ' to tell them apart, since both completions will report that same object.
            Me.InvokeAsync("update_cancellation_status_to_transferred_by_setting", New Object() {company_id, company_key}, Me.update_cancellation_status_to_transferred_by_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onupdate_cancellation_status_to_transferred_by_settingOperationCompleted(ByVal arg As Object)
            ' Reads the backing field of the
            ' update_cancellation_status_to_transferred_by_settingCompleted event to check for
            ' subscribers before building the typed args.
            If (Not (Me.update_cancellation_status_to_transferred_by_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent update_cancellation_status_to_transferred_by_settingCompleted(Me, New update_cancellation_status_to_transferred_by_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal wrapped binding: the reply element holds a serialized DataSet, which the XML
        ''' serializer rebuilds as a System.Data.DataSet including its schema, so the table layout
        ''' comes entirely from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF265_automatic_wo_start", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF265_automatic_wo_start(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends just the company credentials; the caller learns what was started only from the
            ' tables in the returned DataSet.
            Dim results() As Object = Me.Invoke("fensavo_SF265_automatic_wo_start", New Object() {company_id, company_key})
            ' The cast from Object to DataSet throws InvalidCastException if the reply slot holds
            ' anything else, and passes Nothing through unchanged, so callers should test for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_SF265_automatic_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request; useful when the server-side work may take
            ' long enough to stall a UI thread under the blocking call.
            Return Me.BeginInvoke("fensavo_SF265_automatic_wo_start", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF265_automatic_wo_start(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rebuilds the DataSet from the finished call; an empty DataSet and Nothing are
            ' different outcomes, and only the first has a Tables collection to read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_SF265_automatic_wo_startAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_SF265_automatic_wo_startAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF265_automatic_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Same lazy delegate rule as the other operations: one callback per operation per
            ' proxy, created on the first async call.
            If (Me.fensavo_SF265_automatic_wo_startOperationCompleted Is Nothing) Then
                Me.fensavo_SF265_automatic_wo_startOperationCompleted = AddressOf Me.Onfensavo_SF265_automatic_wo_startOperationCompleted
            End If
            ' The completion reaches Onfensavo_SF265_automatic_wo_startOperationCompleted through
            ' the captured context, not on the thread that carried out the HTTP exchange.
            Me.InvokeAsync("fensavo_SF265_automatic_wo_start", New Object() {company_id, company_key}, Me.fensavo_SF265_automatic_wo_startOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF265_automatic_wo_startOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF265_automatic_wo_startCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result travels inside invokeArgs.Results and is unpacked by the
                ' typed args class, so handlers should check the Error property before reading the
                ' result.
                RaiseEvent fensavo_SF265_automatic_wo_startCompleted(Me, New fensavo_SF265_automatic_wo_startCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third wrapped element is named strMachine_id; the server matches parameters by these
        ''' element names, so the prefix is part of the contract and must stay.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_department", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_department(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Example: for machine "M7" the request array is {company_id, company_key, "M7"}; the
            ' machine id is passed as a string with no client-side check, so an empty id is sent
            ' as is.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_department", New Object() {company_id, company_key, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the department lookup; asyncState is stored on the returned IAsyncResult
        ''' and is not sent to the server.
        ''' </summary>
        Public Function Beginfensavo_get_monitor_department(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_monitor_department", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_monitor_department(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_monitor_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_get_monitor_departmentAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_monitor_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Created on first async lookup and kept for the proxy's lifetime, so later calls
            ' reuse the same completion path.
            If (Me.fensavo_get_monitor_departmentOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_departmentOperationCompleted = AddressOf Me.Onfensavo_get_monitor_departmentOperationCompleted
            End If
            ' Runs the lookup in the background; the result reaches subscribers only through
            ' fensavo_get_monitor_departmentCompleted.
            Me.InvokeAsync("fensavo_get_monitor_department", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_monitor_departmentOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_monitor_departmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_monitor_departmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_monitor_departmentCompleted(Me, New fensavo_get_monitor_departmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply element carries an integer, which the serializer reads as a 32-bit value;
        ''' values outside that range cannot be represented on this client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_last_pallet_flag_ID_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_last_pallet_flag_ID_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Integer
            ' card_no is sent as a string, so leading zeros in a card number are preserved exactly
            ' as the caller supplies them.
            Dim results() As Object = Me.Invoke("fensavo_get_last_pallet_flag_ID_by_card_no", New Object() {company_id, company_key, card_no})
            ' Unboxes the integer ID; a nil reply becomes 0 under Visual Basic conversion rules,
            ' so 0 cannot be read as a real ID without knowing the server's conventions.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_get_last_pallet_flag_ID_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_last_pallet_flag_ID_by_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_last_pallet_flag_ID_by_card_no(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke rethrows any failure; on success the boxed integer in slot 0 is converted
            ' the same way as in the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_last_pallet_flag_ID_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_last_pallet_flag_ID_by_card_noAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_last_pallet_flag_ID_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted
            End If
            ' The card number and the caller's userState both go into the async call; the
            ' userState comes back in the event so a handler can match the reply to the card it
            ' asked about.
            Me.InvokeAsync("fensavo_get_last_pallet_flag_ID_by_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_last_pallet_flag_ID_by_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw reply array; the typed args class decides how the integer is
                ' exposed to handlers.
                RaiseEvent fensavo_get_last_pallet_flag_ID_by_card_noCompleted(Me, New fensavo_get_last_pallet_flag_ID_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with the cancellation operation, the action string is built from two literals and
        ''' must join to exactly the name used in Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_alternative_unit_recalc_factor_SF"& _ 
            "268", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_alternative_unit_recalc_factor_SF268(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As Boolean
            ' Sends the order as an Integer element; for p_order 42 the array is {company_id,
            ' company_key, 42}, and the server applies the recalculation to that order only.
            Dim results() As Object = Me.Invoke("fensavo_update_alternative_unit_recalc_factor_SF268", New Object() {company_id, company_key, p_order})
            ' True or False comes straight from the service; a missing value converts to False, so
            ' a failure reported as nil looks the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_alternative_unit_recalc_factor_SF268(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element request as the blocking call, so both call styles reach the
            ' identical server operation.
            Return Me.BeginInvoke("fensavo_update_alternative_unit_recalc_factor_SF268", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_alternative_unit_recalc_factor_SF268(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_alternative_unit_recalc_factor_SF268Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
            Me.fensavo_update_alternative_unit_recalc_factor_SF268Async(company_id, company_key, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_alternative_unit_recalc_factor_SF268Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
            ' Lazily creates the shared completion callback for the SF268 recalculation, as done
            ' for every operation in this class.
            If (Me.fensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted Is Nothing) Then
                Me.fensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted = AddressOf Me.Onfensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted
            End If
            Me.InvokeAsync("fensavo_update_alternative_unit_recalc_factor_SF268", New Object() {company_id, company_key, p_order}, Me.fensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_alternative_unit_recalc_factor_SF268CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_alternative_unit_recalc_factor_SF268Completed(Me, New fensavo_update_alternative_unit_recalc_factor_SF268CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven wrapped parameters; both flags and the force flag are serialized as XML booleans
        ''' under their own element names, so their order in the array and their names must both
        ''' match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_stop_wo_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_stop_wo_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal bolStart As Boolean, ByVal bolStop As Boolean, ByVal machine_id As String, ByVal card_no As String, ByVal bolForce_start As Boolean) As Integer
            ' Both bolStart and bolStop are sent as given, with no check here that only one is
            ' set; whatever a combination like True and True means is decided by the server.
            Dim results() As Object = Me.Invoke("fensavo_start_stop_wo_at_machine", New Object() {company_id, company_key, bolStart, bolStop, machine_id, card_no, bolForce_start})
            ' The integer reply is the only outcome the caller sees; a nil reply becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_start_stop_wo_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal bolStart As Boolean, ByVal bolStop As Boolean, ByVal machine_id As String, ByVal card_no As String, ByVal bolForce_start As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same seven values in the same order, followed by the callback
            ' and state that stay on the client.
            Return Me.BeginInvoke("fensavo_start_stop_wo_at_machine", New Object() {company_id, company_key, bolStart, bolStop, machine_id, card_no, bolForce_start}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_start_stop_wo_at_machine(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_start_stop_wo_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolStart As Boolean, ByVal bolStop As Boolean, ByVal machine_id As String, ByVal card_no As String, ByVal bolForce_start As Boolean)
            ' Forwards with a Nothing userState, so handlers that must tell several machine start
            ' and stop calls apart should use the eight-argument overload.
            Me.fensavo_start_stop_wo_at_machineAsync(company_id, company_key, bolStart, bolStop, machine_id, card_no, bolForce_start, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_start_stop_wo_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bolStart As Boolean, ByVal bolStop As Boolean, ByVal machine_id As String, ByVal card_no As String, ByVal bolForce_start As Boolean, ByVal userState As Object)
            If (Me.fensavo_start_stop_wo_at_machineOperationCompleted Is Nothing) Then
                Me.fensavo_start_stop_wo_at_machineOperationCompleted = AddressOf Me.Onfensavo_start_stop_wo_at_machineOperationCompleted
            End If
            ' The array here must stay in step with the blocking and Begin versions; if one is
            ' reordered and the others are not, the same caller input reaches the server
            ' differently depending on the call style.
            Me.InvokeAsync("fensavo_start_stop_wo_at_machine", New Object() {company_id, company_key, bolStart, bolStop, machine_id, card_no, bolForce_start}, Me.fensavo_start_stop_wo_at_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_start_stop_wo_at_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_start_stop_wo_at_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion into typed args carrying the integer result, any error, the
                ' cancel flag and the caller's userState.
                RaiseEvent fensavo_start_stop_wo_at_machineCompleted(Me, New fensavo_start_stop_wo_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF270_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF270_settings(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Settings are fetched per machine; the DataSet comes back as the server shaped it,
            ' and this code applies no filtering.
            Dim results() As Object = Me.Invoke("fensavo_get_SF270_settings", New Object() {company_id, company_key, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_SF270_settings(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the settings fetch; pair it with Endfensavo_get_SF270_settings
            ' to get the DataSet.
            Return Me.BeginInvoke("fensavo_get_SF270_settings", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_SF270_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_SF270_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_get_SF270_settingsAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF270_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_SF270_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF270_settingsOperationCompleted = AddressOf Me.Onfensavo_get_SF270_settingsOperationCompleted
            End If
            ' The async settings fetch shares the lazily created callback set just above, so its
            ' completion always goes through the same private handler.
            Me.InvokeAsync("fensavo_get_SF270_settings", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_SF270_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF270_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF270_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF270_settingsCompleted(Me, New fensavo_get_SF270_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is again split over two literals; keep the joined text equal to the
        ''' method name string in Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_alternative_unit_recalc_factor_SF"& _ 
            "271", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_alternative_unit_recalc_factor_SF271(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal part_no As String, ByVal system_porder As Integer) As Boolean
            ' Five-element request; for card "A1", part "P9" and order 7 the array is {company_id,
            ' company_key, "A1", "P9", 7}. system_porder is the only integer, so moving it in the
            ' array would change the types the server receives in each position.
            Dim results() As Object = Me.Invoke("fensavo_update_alternative_unit_recalc_factor_SF271", New Object() {company_id, company_key, card_no, part_no, system_porder})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_alternative_unit_recalc_factor_SF271(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal part_no As String, ByVal system_porder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_alternative_unit_recalc_factor_SF271", New Object() {company_id, company_key, card_no, part_no, system_porder}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_alternative_unit_recalc_factor_SF271(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Collects the Boolean for the SF271 recalculation; server faults raised during the
            ' call are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_alternative_unit_recalc_factor_SF271Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal part_no As String, ByVal system_porder As Integer)
            Me.fensavo_update_alternative_unit_recalc_factor_SF271Async(company_id, company_key, card_no, part_no, system_porder, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_alternative_unit_recalc_factor_SF271Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal part_no As String, ByVal system_porder As Integer, ByVal userState As Object)
            If (Me.fensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted Is Nothing) Then
                Me.fensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted = AddressOf Me.Onfensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted
            End If
            ' Same argument order as the blocking call; userState goes only to the Completed event
            ' and is not part of the SOAP message.
            Me.InvokeAsync("fensavo_update_alternative_unit_recalc_factor_SF271", New Object() {company_id, company_key, card_no, part_no, system_porder}, Me.fensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_alternative_unit_recalc_factor_SF271CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the untouched Results array to the typed args class along with Error and
                ' Cancelled, so handlers see failures instead of a default False.
                RaiseEvent fensavo_update_alternative_unit_recalc_factor_SF271Completed(Me, New fensavo_update_alternative_unit_recalc_factor_SF271CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_lang_codes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_lang_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only credentials are sent; the language code table is returned as a DataSet whose
            ' structure is set by the server.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_lang_codes", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_server_admin_get_lang_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the language code request; the IAsyncResult must later go to
            ' Endfensavo_server_admin_get_lang_codes on this same proxy.
            Return Me.BeginInvoke("fensavo_server_admin_get_lang_codes", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_get_lang_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_server_admin_get_lang_codesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_server_admin_get_lang_codesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_get_lang_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Builds the completion delegate from
            ' Onfensavo_server_admin_get_lang_codesOperationCompleted on first use and keeps it
            ' for every later call.
            If (Me.fensavo_server_admin_get_lang_codesOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_lang_codesOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_lang_codesOperationCompleted
            End If
            ' Starts the language code fetch in the background; its result reaches callers only
            ' through the completion handler bound to the shared callback field.
            Me.InvokeAsync("fensavo_server_admin_get_lang_codes", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_lang_codesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
