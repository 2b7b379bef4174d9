' Client-side proxy calls to a SOAP web service: invalidating SF244 data, searching parts, reading
' and writing a machine's short-stop display setting, matching part numbers, reading SF247 data,
' recalculating gold parts, creating SF247 trace records and SF90 flags, and mapping an ERP
' resource to a machine id. An operation can be called in up to three ways, all passing through
' the SoapHttpClientProtocol base: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async method through InvokeAsync. Each path packs
' the arguments into an object array in the same order as the web method's parameters. The
' blocking and Begin/End paths return element zero of the result array, while the event path
' passes the whole array to an event-args object. The event path keeps per-operation state on the
' instance: a completion callback field that is set on first use, and a completion event that the
' callback raises.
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
        ''' Starts the invalidate-by-record-number call without blocking. The IAsyncResult it
        ''' returns must later be handed to the matching End method, because that is where the
        ''' Boolean result and any SOAP fault come out. If a callback is given, it runs once the
        ''' response has arrived.
        ''' </summary>
        Public Function Beginfensavo_invalidate_SF244_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string is used to look up a proxy method of that name on this class, and that
            ' method's SoapDocumentMethodAttribute supplies the action and namespaces. The array
            ' is read by position, so company_id, company_key and record_no must stay in the web
            ' method's parameter order.
            Return Me.BeginInvoke("fensavo_invalidate_SF244_data_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_invalidate_SF244_data_by_record_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' If the response has not yet arrived, EndInvoke blocks until it does. It rethrows any
            ' SOAP fault or transport error from the call, so callers handle failures here rather
            ' than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element zero holds the web method's return value. Because Option Strict is Off,
            ' CType does a runtime conversion: a boxed True comes back as True, and a Nothing
            ' element becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state. Completions from overlapping calls
        ''' started this way cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub fensavo_invalidate_SF244_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_invalidate_SF244_data_by_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_invalidate_SF244_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call of this operation
            ' and reused afterwards. The field belongs to the instance, so each proxy object
            ' builds its own delegate once.
            If (Me.fensavo_invalidate_SF244_data_by_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_invalidate_SF244_data_by_record_noOperationCompleted = AddressOf Me.Onfensavo_invalidate_SF244_data_by_record_noOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, the base class
            ' calls the stored delegate with an InvokeCompletedEventArgs, and userState is carried
            ' through unchanged.
            Me.InvokeAsync("fensavo_invalidate_SF244_data_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_invalidate_SF244_data_by_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the event-based path: it turns the base class's generic
        ''' completion arguments into this operation's completed event.
        ''' </summary>
        Private Sub Onfensavo_invalidate_SF244_data_by_record_noOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing field. When no handler is attached, the outcome,
            ' including any error, is discarded without raising anything.
            If (Not (Me.fensavo_invalidate_SF244_data_by_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed to the operation's own
                ' event-args constructor, so a subscriber receives them in one object together
                ' with the sender.
                RaiseEvent fensavo_invalidate_SF244_data_by_record_noCompleted(Me, New fensavo_invalidate_SF244_data_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is a single element named after the
        ''' method in the request namespace, with one child element per parameter, named after that
        ''' parameter. Renaming company_id, company_key or strMachine_id therefore changes the XML
        ''' the server receives. The first string is sent as the SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF246_search_part", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF246_search_part(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Blocking part search for one machine. The three values become the three child
            ' elements in order: company_id, then company_key, then strMachine_id.
            Dim results() As Object = Me.Invoke("fensavo_SF246_search_part", New Object() {company_id, company_key, strMachine_id})
            ' The response is deserialized into a DataSet. CType to a reference type passes a
            ' Nothing element through as Nothing instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the part search. The argument array must match the blocking call's array
        ''' exactly, because both resolve the same method name and its attribute.
        ''' </summary>
        Public Function Beginfensavo_SF246_search_part(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF246_search_part", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the IAsyncResult from Beginfensavo_SF246_search_part. The DataSet is
        ''' cast the same way as in the blocking call.
        ''' </summary>
        Public Function Endfensavo_SF246_search_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Event-based start without user state. It forwards to the four-argument overload with
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_SF246_search_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_SF246_search_partAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the part search and reports through the fensavo_SF246_search_partCompleted event
        ''' instead of returning a value.
        ''' </summary>
        Public Overloads Sub fensavo_SF246_search_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' This delegate field is separate from the ones used by the other operations. A
            ' completion for this search therefore always routes to its own handler and event.
            If (Me.fensavo_SF246_search_partOperationCompleted Is Nothing) Then
                Me.fensavo_SF246_search_partOperationCompleted = AddressOf Me.Onfensavo_SF246_search_partOperationCompleted
            End If
            ' The machine id travels as a string element. An empty string and Nothing are
            ' serialized differently, so the server may see them as different inputs.
            Me.InvokeAsync("fensavo_SF246_search_part", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_SF246_search_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous part search finishes. The DataSet is still inside
        ''' invokeArgs.Results at index zero and is not unpacked here.
        ''' </summary>
        Private Sub Onfensavo_SF246_search_partOperationCompleted(ByVal arg As Object)
            ' Same subscriber guard as the other handlers: with no listener, the result of the
            ' search is dropped.
            If (Not (Me.fensavo_SF246_search_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF246_search_partCompleted(Me, New fensavo_SF246_search_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes a Boolean short-stop display setting for one machine and returns the server's
        ''' text reply. Document/literal wrapped, so the four parameter names are also the XML
        ''' element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_show_short_stops_etouch_setting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_show_short_stops_etouch_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolValue As Boolean) As String
            ' bolValue is boxed into the array and serialized as an XML boolean. For example, True
            ' is written as the text true inside a bolValue element.
            Dim results() As Object = Me.Invoke("fensavo_update_show_short_stops_etouch_setting", New Object() {company_id, company_key, machine_id, bolValue})
            ' If element zero is Nothing, CType returns Nothing, not an empty string, so callers
            ' comparing the reply should allow for both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the setting update. The callback and asyncState are not sent to the
        ''' server; they only travel with the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_update_show_short_stops_etouch_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolValue As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_show_short_stops_etouch_setting", New Object() {company_id, company_key, machine_id, bolValue}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's string reply, or rethrows the failure recorded for the call.
        ''' </summary>
        Public Function Endfensavo_update_show_short_stops_etouch_setting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. This is enough when only one update is in flight at a time.
        ''' </summary>
        Public Overloads Sub fensavo_update_show_short_stops_etouch_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolValue As Boolean)
            Me.fensavo_update_show_short_stops_etouch_settingAsync(company_id, company_key, machine_id, bolValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based setting update. Supply a distinct userState when several machines are
        ''' updated at once, so each completion can be matched to its machine.
        ''' </summary>
        Public Overloads Sub fensavo_update_show_short_stops_etouch_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolValue As Boolean, ByVal userState As Object)
            ' Set on first use, then reused by every later asynchronous update on this instance.
            If (Me.fensavo_update_show_short_stops_etouch_settingOperationCompleted Is Nothing) Then
                Me.fensavo_update_show_short_stops_etouch_settingOperationCompleted = AddressOf Me.Onfensavo_update_show_short_stops_etouch_settingOperationCompleted
            End If
            ' The argument order is company_id, company_key, machine_id, bolValue, the same as in
            ' the blocking and Begin forms.
            Me.InvokeAsync("fensavo_update_show_short_stops_etouch_setting", New Object() {company_id, company_key, machine_id, bolValue}, Me.fensavo_update_show_short_stops_etouch_settingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the update-completed event with the string reply carried inside the results
        ''' array.
        ''' </summary>
        Private Sub Onfensavo_update_show_short_stops_etouch_settingOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.fensavo_update_show_short_stops_etouch_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_show_short_stops_etouch_settingCompleted(Me, New fensavo_update_show_short_stops_etouch_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the short-stop display setting for one machine as a Boolean. It pairs with the
        ''' update call above, which writes the value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_eTouch_show_short_stop_setting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_eTouch_show_short_stop_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Only the credentials and machine_id are sent; the server chooses the setting from
            ' these three values.
            Dim results() As Object = Me.Invoke("fensavo_get_eTouch_show_short_stop_setting", New Object() {company_id, company_key, machine_id})
            ' Under Option Strict Off, a Nothing element converts to False. This means a missing
            ' value cannot be told apart from a stored False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the setting read. End must be called to obtain the Boolean.
        ''' </summary>
        Public Function Beginfensavo_get_eTouch_show_short_stop_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_eTouch_show_short_stop_setting", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts element zero with the same runtime rules as the blocking read.
        ''' </summary>
        Public Function Endfensavo_get_eTouch_show_short_stop_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_eTouch_show_short_stop_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_eTouch_show_short_stop_settingAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based setting read.
        ''' </summary>
        Public Overloads Sub fensavo_get_eTouch_show_short_stop_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once per proxy instance.
            If (Me.fensavo_get_eTouch_show_short_stop_settingOperationCompleted Is Nothing) Then
                Me.fensavo_get_eTouch_show_short_stop_settingOperationCompleted = AddressOf Me.Onfensavo_get_eTouch_show_short_stop_settingOperationCompleted
            End If
            ' The three arguments go out in declaration order, and userState is held only on the
            ' client side.
            Me.InvokeAsync("fensavo_get_eTouch_show_short_stop_setting", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_eTouch_show_short_stop_settingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the setting read's outcome to subscribers of its completed event.
        ''' </summary>
        Private Sub Onfensavo_get_eTouch_show_short_stop_settingOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no subscriber is attached.
            If (Not (Me.fensavo_get_eTouch_show_short_stop_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_eTouch_show_short_stop_settingCompleted(Me, New fensavo_get_eTouch_show_short_stop_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split with &amp; _ across two lines. The pieces join at compile
        ''' time into one constant that ends with the full method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_exact_part_no_match_for_start_o"& _ 
            "rder_by_part", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_exact_part_no_match_for_start_order_by_part(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Looks up an exact part-number match for starting an order on a machine. Four values
            ' are sent, with strPart_no last.
            Dim results() As Object = Me.Invoke("fensavo_get_exact_part_no_match_for_start_order_by_part", New Object() {company_id, company_key, machine_id, strPart_no})
            ' Reference cast to DataSet: a result that deserializes as Nothing is returned as
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the part-number match. It uses the same four-element array as the blocking
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_get_exact_part_no_match_for_start_order_by_part(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_exact_part_no_match_for_start_order_by_part", New Object() {company_id, company_key, machine_id, strPart_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the match and returns its DataSet, or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_get_exact_part_no_match_for_start_order_by_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No-state overload that forwards Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_exact_part_no_match_for_start_order_by_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strPart_no As String)
            Me.fensavo_get_exact_part_no_match_for_start_order_by_partAsync(company_id, company_key, machine_id, strPart_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based part-number match.
        ''' </summary>
        Public Overloads Sub fensavo_get_exact_part_no_match_for_start_order_by_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strPart_no As String, ByVal userState As Object)
            ' Creates this operation's callback once and reuses it afterwards.
            If (Me.fensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted Is Nothing) Then
                Me.fensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted = AddressOf Me.Onfensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted
            End If
            ' InvokeAsync queues the call, and the result arrives through the handler below.
            Me.InvokeAsync("fensavo_get_exact_part_no_match_for_start_order_by_part", New Object() {company_id, company_key, machine_id, strPart_no}, Me.fensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the match's results array in its operation-specific event args.
        ''' </summary>
        Private Sub Onfensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted(ByVal arg As Object)
            ' Does nothing when the completed event has no handlers.
            If (Not (Me.fensavo_get_exact_part_no_match_for_start_order_by_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_exact_part_no_match_for_start_order_by_partCompleted(Me, New fensavo_get_exact_part_no_match_for_start_order_by_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches SF247 data for one flag id. This is one of the operations whose key argument is
        ''' an Integer rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF247_data_by_flag_ID", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF247_data_by_flag_ID(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer) As System.Data.DataSet
            ' flag_id is boxed as an Integer and written as an XML int, so only values within the
            ' Int32 range can be sent.
            Dim results() As Object = Me.Invoke("fensavo_get_SF247_data_by_flag_ID", New Object() {company_id, company_key, flag_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the flag-id fetch.
        ''' </summary>
        Public Function Beginfensavo_get_SF247_data_by_flag_ID(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF247_data_by_flag_ID", New Object() {company_id, company_key, flag_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the fetched DataSet once the call has completed.
        ''' </summary>
        Public Function Endfensavo_get_SF247_data_by_flag_ID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF247_data_by_flag_IDAsync(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer)
            Me.fensavo_get_SF247_data_by_flag_IDAsync(company_id, company_key, flag_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based flag-id fetch.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF247_data_by_flag_IDAsync(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer, ByVal userState As Object)
            ' Sets up the shared completion delegate on first use.
            If (Me.fensavo_get_SF247_data_by_flag_IDOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF247_data_by_flag_IDOperationCompleted = AddressOf Me.Onfensavo_get_SF247_data_by_flag_IDOperationCompleted
            End If
            ' The Integer flag_id stays third in the array, matching the web method's parameter
            ' order.
            Me.InvokeAsync("fensavo_get_SF247_data_by_flag_ID", New Object() {company_id, company_key, flag_id}, Me.fensavo_get_SF247_data_by_flag_IDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the flag-id fetch's completed event with the received results.
        ''' </summary>
        Private Sub Onfensavo_get_SF247_data_by_flag_IDOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the fetched DataSet is discarded.
            If (Not (Me.fensavo_get_SF247_data_by_flag_IDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF247_data_by_flag_IDCompleted(Me, New fensavo_get_SF247_data_by_flag_IDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches SF247 grid data for a machine and a card number. Both are sent as strings, in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF247_grid_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF247_grid_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Swapping machine_id and card_no in the array would send each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_get_SF247_grid_data", New Object() {company_id, company_key, machine_id, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the grid fetch, with the same four-value array.
        ''' </summary>
        Public Function Beginfensavo_get_SF247_grid_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF247_grid_data", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the grid fetch and casts element zero to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_SF247_grid_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF247_grid_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_get_SF247_grid_dataAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based grid fetch. This is useful for refreshing a grid without blocking the
        ''' calling thread.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF247_grid_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The callback is created on first use for this instance.
            If (Me.fensavo_get_SF247_grid_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF247_grid_dataOperationCompleted = AddressOf Me.Onfensavo_get_SF247_grid_dataOperationCompleted
            End If
            ' The four arguments are passed in parameter order.
            Me.InvokeAsync("fensavo_get_SF247_grid_data", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_SF247_grid_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the grid fetch's results to the completed event's subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_SF247_grid_dataOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is attached.
            If (Not (Me.fensavo_get_SF247_grid_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF247_grid_dataCompleted(Me, New fensavo_get_SF247_grid_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Triggers the gold-part calculation and returns a Boolean. Only the two company
        ''' credentials are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_calculate_gold_part", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_calculate_gold_part(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' The array has just two elements, but the return value is still read from index zero
            ' of the result array.
            Dim results() As Object = Me.Invoke("fensavo_calculate_gold_part", New Object() {company_id, company_key})
            ' A Nothing element converts to False under Option Strict Off.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the gold-part calculation.
        ''' </summary>
        Public Function Beginfensavo_calculate_gold_part(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_calculate_gold_part", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the calculation reply arrives if it has not yet come, then returns its
        ''' Boolean.
        ''' </summary>
        Public Function Endfensavo_calculate_gold_part(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_calculate_gold_partAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_calculate_gold_partAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based gold-part calculation, which avoids tying up the caller while the server
        ''' works.
        ''' </summary>
        Public Overloads Sub fensavo_calculate_gold_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.fensavo_calculate_gold_partOperationCompleted Is Nothing) Then
                Me.fensavo_calculate_gold_partOperationCompleted = AddressOf Me.Onfensavo_calculate_gold_partOperationCompleted
            End If
            ' Starts the call with the two credentials, and the handler below receives the reply.
            Me.InvokeAsync("fensavo_calculate_gold_part", New Object() {company_id, company_key}, Me.fensavo_calculate_gold_partOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the calculation-completed event with the Boolean inside Results.
        ''' </summary>
        Private Sub Onfensavo_calculate_gold_partOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nobody is listening.
            If (Not (Me.fensavo_calculate_gold_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_calculate_gold_partCompleted(Me, New fensavo_calculate_gold_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a command string to create an SF247 trace record and returns the server's string
        ''' reply. cmdString is passed through as a string element without being changed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_SF247_trace_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_SF247_trace_record(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String) As String
            ' The credentials come first and cmdString third, matching the web method's
            ' parameters.
            Dim results() As Object = Me.Invoke("fensavo_create_SF247_trace_record", New Object() {company_id, company_key, cmdString})
            ' A Nothing reply element comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of trace-record creation.
        ''' </summary>
        Public Function Beginfensavo_create_SF247_trace_record(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_SF247_trace_record", New Object() {company_id, company_key, cmdString}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes trace-record creation and returns the reply text.
        ''' </summary>
        Public Function Endfensavo_create_SF247_trace_record(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_SF247_trace_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String)
            Me.fensavo_create_SF247_trace_recordAsync(company_id, company_key, cmdString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based trace-record creation.
        ''' </summary>
        Public Overloads Sub fensavo_create_SF247_trace_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String, ByVal userState As Object)
            ' Sets the callback on the first asynchronous call.
            If (Me.fensavo_create_SF247_trace_recordOperationCompleted Is Nothing) Then
                Me.fensavo_create_SF247_trace_recordOperationCompleted = AddressOf Me.Onfensavo_create_SF247_trace_recordOperationCompleted
            End If
            ' The same three-value array as the blocking form.
            Me.InvokeAsync("fensavo_create_SF247_trace_record", New Object() {company_id, company_key, cmdString}, Me.fensavo_create_SF247_trace_recordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the trace-record completed event.
        ''' </summary>
        Private Sub Onfensavo_create_SF247_trace_recordOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.fensavo_create_SF247_trace_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_SF247_trace_recordCompleted(Me, New fensavo_create_SF247_trace_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a command string that creates a new SF90 flag from an existing one, and returns
        ''' the server's reply string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_new_SF90_flag_from_old_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_new_SF90_flag_from_old_flag(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String) As String
            ' The array layout is the same as for trace-record creation, but the method name
            ' selects a different attribute and action.
            Dim results() As Object = Me.Invoke("fensavo_create_new_SF90_flag_from_old_flag", New Object() {company_id, company_key, cmdString})
            ' String cast of the reply; a Nothing element stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of SF90 flag creation.
        ''' </summary>
        Public Function Beginfensavo_create_new_SF90_flag_from_old_flag(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_new_SF90_flag_from_old_flag", New Object() {company_id, company_key, cmdString}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends SF90 flag creation and returns the reply.
        ''' </summary>
        Public Function Endfensavo_create_new_SF90_flag_from_old_flag(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_new_SF90_flag_from_old_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String)
            Me.fensavo_create_new_SF90_flag_from_old_flagAsync(company_id, company_key, cmdString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based SF90 flag creation.
        ''' </summary>
        Public Overloads Sub fensavo_create_new_SF90_flag_from_old_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal cmdString As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.fensavo_create_new_SF90_flag_from_old_flagOperationCompleted Is Nothing) Then
                Me.fensavo_create_new_SF90_flag_from_old_flagOperationCompleted = AddressOf Me.Onfensavo_create_new_SF90_flag_from_old_flagOperationCompleted
            End If
            ' The three values are sent in parameter order.
            Me.InvokeAsync("fensavo_create_new_SF90_flag_from_old_flag", New Object() {company_id, company_key, cmdString}, Me.fensavo_create_new_SF90_flag_from_old_flagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the SF90 flag-creation completed event.
        ''' </summary>
        Private Sub Onfensavo_create_new_SF90_flag_from_old_flagOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.fensavo_create_new_SF90_flag_from_old_flagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_new_SF90_flag_from_old_flagCompleted(Me, New fensavo_create_new_SF90_flag_from_old_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction is again split with &amp; _; the joined constant ends with the complete
        ''' method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_id_from_single_erp_resour"& _ 
            "ce", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_id_from_single_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal single_erp_resource As String) As String
            ' Maps one ERP resource string to a machine id, sent as the third element after the
            ' credentials.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_id_from_single_erp_resource", New Object() {company_id, company_key, single_erp_resource})
            ' Returns the machine id text, or Nothing if element zero is Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of the ERP-resource lookup.
        ''' </summary>
        Public Function Beginfensavo_get_machine_id_from_single_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal single_erp_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_id_from_single_erp_resource", New Object() {company_id, company_key, single_erp_resource}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lookup and returns the machine id string.
        ''' </summary>
        Public Function Endfensavo_get_machine_id_from_single_erp_resource(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_single_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal single_erp_resource As String)
            Me.fensavo_get_machine_id_from_single_erp_resourceAsync(company_id, company_key, single_erp_resource, Nothing)
        End Sub
        
    End Class
    
End Namespace
