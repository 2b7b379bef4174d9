' Exposes a set of remote SOAP operations as methods on a partial client proxy built on
' SoapHttpClientProtocol: creating, updating and deleting records that return a Boolean, and
' queries and reports that return a DataSet. Each operation has three call styles: a blocking call
' through Invoke, a Begin/End pair following the IAsyncResult pattern, and event-based Async
' overloads. The Async overloads send completion through a callback field created on first use
' into a private handler, which raises a typed Completed event. Every style packs its arguments
' into an object array in declared parameter order and reads the return value from the first
' element of the response array. On the event path, a handler must be attached to the Completed
' event by the time the reply arrives, or the result is dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action identifies this operation to the service. Literal use with Wrapped style
        ''' sends the request as one element named after the operation in the request namespace,
        ''' with one child element per parameter, and unwraps the reply the same way. Changing the
        ''' action or either namespace stops the message matching the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_setting_property_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal group_order As Integer) As Boolean
            ' Invoke finds this method's metadata by the name string, so the string must equal the
            ' method's own name. The array must follow the declared parameter order: group_order 3
            ' travels as the fourth element, after description. A SOAP fault or transport failure
            ' is thrown from Invoke; it is not returned as False.
            Dim results() As Object = Me.Invoke("fensavo_create_setting_property_group", New Object() {company_id, company_key, description, group_order})
            ' The response array's first element holds the return value. CType turns a Nothing
            ' element into False, so an empty reply cannot be told apart from a returned False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The returned IAsyncResult must later go to the
        ''' matching End method, which yields the Boolean or throws the failure; callback and
        ''' asyncState pass straight through to BeginInvoke.
        ''' </summary>
        Public Function Beginfensavo_create_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal group_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_setting_property_group", New Object() {company_id, company_key, description, group_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_setting_property_group(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the request started by the Begin call finishes and rethrows
            ' any error it hit, so exceptions surface here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so a handler cannot tell two overlapping calls of this
        ''' operation apart; use the other overload when several may be in flight.
        ''' </summary>
        Public Overloads Sub fensavo_create_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal group_order As Integer)
            Me.fensavo_create_setting_property_groupAsync(company_id, company_key, description, group_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal group_order As Integer, ByVal userState As Object)
            ' The SendOrPostCallback is created on the first Async call and kept, so every later
            ' call of this operation reuses the same delegate to reach the private completion
            ' handler.
            If (Me.fensavo_create_setting_property_groupOperationCompleted Is Nothing) Then
                Me.fensavo_create_setting_property_groupOperationCompleted = AddressOf Me.Onfensavo_create_setting_property_groupOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, it calls the cached
            ' callback with an InvokeCompletedEventArgs, posted through the synchronization
            ' context captured when the call started.
            Me.InvokeAsync("fensavo_create_setting_property_group", New Object() {company_id, company_key, description, group_order}, Me.fensavo_create_setting_property_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_setting_property_groupOperationCompleted(ByVal arg As Object)
            ' The Completed event's hidden backing field is Nothing when no handler is attached;
            ' the reply, including any error, is then discarded silently.
            If (Not (Me.fensavo_create_setting_property_groupCompletedEvent) Is Nothing) Then
                ' The callback is only ever handed an InvokeCompletedEventArgs by InvokeAsync, so
                ' the cast holds on this path.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, error, cancel flag and user state go unchanged into the
                ' typed args object. A handler should check Error before reading the result, since
                ' results may be absent when the call failed.
                RaiseEvent fensavo_create_setting_property_groupCompleted(Me, New fensavo_create_setting_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the create operation, but with its own action; the service identifies
        ''' the update by this action and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_setting_property_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal group_order As Integer) As Boolean
            ' record_no picks the record to change and sits third, ahead of description and
            ' group_order. For example, record 12 with order 5 sends company_id, company_key, 12,
            ' description, 5 in that order.
            Dim results() As Object = Me.Invoke("fensavo_update_setting_property_group", New Object() {company_id, company_key, record_no, description, group_order})
            ' As with create, a Nothing reply converts to False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The argument array must match the synchronous call element for element, because the same
        ''' method metadata drives serialization for both.
        ''' </summary>
        Public Function Beginfensavo_update_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal group_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_setting_property_group", New Object() {company_id, company_key, record_no, description, group_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_setting_property_group(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Call only with the IAsyncResult returned by the matching Begin method on this proxy;
            ' the first response element is read as this operation's Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_update_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal group_order As Integer)
            Me.fensavo_update_setting_property_groupAsync(company_id, company_key, record_no, description, group_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal group_order As Integer, ByVal userState As Object)
            ' Each operation keeps a separate callback field, so completions of update never reach
            ' the create or delete handlers.
            If (Me.fensavo_update_setting_property_groupOperationCompleted Is Nothing) Then
                Me.fensavo_update_setting_property_groupOperationCompleted = AddressOf Me.Onfensavo_update_setting_property_groupOperationCompleted
            End If
            ' Argument order here must match the synchronous call; a mismatch would send values
            ' under the wrong element names.
            Me.InvokeAsync("fensavo_update_setting_property_group", New Object() {company_id, company_key, record_no, description, group_order}, Me.fensavo_update_setting_property_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_setting_property_groupOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed update goes unreported on this path.
            If (Not (Me.fensavo_update_setting_property_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update args carry the same four pieces as the other operations; the Boolean
                ' result is read from the results array inside them.
                RaiseEvent fensavo_update_setting_property_groupCompleted(Me, New fensavo_update_setting_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete uses the same namespaces and Literal/Wrapped binding; only the action and wrapper
        ''' element differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_setting_property_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Only the company pair and record_no are sent; a record_no of 0 or a negative number
            ' is sent unchanged, since nothing here checks it.
            Dim results() As Object = Me.Invoke("fensavo_delete_setting_property_group", New Object() {company_id, company_key, record_no})
            ' A missing return element gives False through CType, the same as an explicit False
            ' from the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_delete_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin sends the three arguments in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_delete_setting_property_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_setting_property_group(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault from the delete request is rethrown here, when the result is collected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Passes Nothing as user state.
            Me.fensavo_delete_setting_property_groupAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is built once and cached, as for the other operations.
            If (Me.fensavo_delete_setting_property_groupOperationCompleted Is Nothing) Then
                Me.fensavo_delete_setting_property_groupOperationCompleted = AddressOf Me.Onfensavo_delete_setting_property_groupOperationCompleted
            End If
            ' The delete request is sent in the background; the outcome is delivered only through
            ' the Completed event.
            Me.InvokeAsync("fensavo_delete_setting_property_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_setting_property_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_setting_property_groupOperationCompleted(ByVal arg As Object)
            ' The completion is lost when no handler is attached to the delete Completed event.
            If (Not (Me.fensavo_delete_setting_property_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw results; handlers read the Boolean from them only
                ' when Error is Nothing.
                RaiseEvent fensavo_delete_setting_property_groupCompleted(Me, New fensavo_delete_setting_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This query returns a DataSet rather than a Boolean; the binding is otherwise identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reasons_by_stop_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reasons_by_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal stop_group As Boolean, ByVal stop_code As String) As System.Data.DataSet
            ' Ten arguments go in declared order. start_date and stop_date are strings sent as
            ' given, with no parsing or range check on the client, and stop_group is the only
            ' Boolean, sent ninth, just before stop_code.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reasons_by_stop_group", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category, stop_group, stop_code})
            ' CType of the first response element to DataSet gives Nothing when the reply carries
            ' no data; an element of any other type makes the cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reasons_by_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal stop_group As Boolean, ByVal stop_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten arguments must keep the same positions as in the blocking call.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reasons_by_stop_group", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category, stop_group, stop_code}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reasons_by_stop_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the query completes, rethrows its error, and then casts the first
            ' element to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reasons_by_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal stop_group As Boolean, ByVal stop_code As String)
            ' Passes Nothing as user state.
            Me.fensavo_get_statistics_stop_reasons_by_stop_groupAsync(company_id, company_key, machine_id, start_date, stop_date, department, zone, category, stop_group, stop_code, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reasons_by_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal stop_group As Boolean, ByVal stop_code As String, ByVal userState As Object)
            ' Creates this query's callback on first use and then reuses it.
            If (Me.fensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted
            End If
            ' The DataSet arrives later through the Completed event, not as a return value.
            Me.InvokeAsync("fensavo_get_statistics_stop_reasons_by_stop_group", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category, stop_group, stop_code}, Me.fensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted(ByVal arg As Object)
            ' The query result is discarded if nothing is subscribed when it arrives.
            If (Not (Me.fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array holding the DataSet is passed on unchanged inside the typed
                ' args.
                RaiseEvent fensavo_get_statistics_stop_reasons_by_stop_groupCompleted(Me, New fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This query takes the same leading eight filters as the stop-reason query, without
        ''' stop_group and stop_code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_run_time_stop_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_run_time_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String) As System.Data.DataSet
            ' All eight arguments are strings, sent in declared order; empty strings are sent as
            ' they are, and nothing here treats them as "no filter".
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_run_time_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category})
            ' Nothing comes back as Nothing, so callers must check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_run_time_stop_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches the synchronous call.
            Return Me.BeginInvoke("fensavo_get_statistics_run_time_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_run_time_stop_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors from the asynchronous query surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_run_time_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String)
            ' Passes Nothing as user state.
            Me.fensavo_get_statistics_run_time_stop_timeAsync(company_id, company_key, machine_id, start_date, stop_date, department, zone, category, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_run_time_stop_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal userState As Object)
            ' Creates the completion delegate once and caches it.
            If (Me.fensavo_get_statistics_run_time_stop_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_run_time_stop_timeOperationCompleted = AddressOf Me.Onfensavo_get_statistics_run_time_stop_timeOperationCompleted
            End If
            ' Results arrive through the Completed event.
            Me.InvokeAsync("fensavo_get_statistics_run_time_stop_time", New Object() {company_id, company_key, machine_id, start_date, stop_date, department, zone, category}, Me.fensavo_get_statistics_run_time_stop_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_run_time_stop_timeOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply is ignored.
            If (Not (Me.fensavo_get_statistics_run_time_stop_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the DataSet inside the raw results array.
                RaiseEvent fensavo_get_statistics_run_time_stop_timeCompleted(Me, New fensavo_get_statistics_run_time_stop_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and namespaces must match the service contract exactly for this create call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_tool_setting_tool_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal property_record_link As Integer) As Boolean
            ' tool_id is a string, while property_record_link is an Integer sent fourth; the
            ' Boolean reply is read from the first element.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, property_record_link})
            ' An empty reply reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches the blocking call.
            Return Me.BeginInvoke("fensavo_create_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, property_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_tool_setting_tool_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any fault and then converts the first element to Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal property_record_link As Integer)
            ' Passes Nothing as user state.
            Me.fensavo_create_tool_setting_tool_propertyAsync(company_id, company_key, tool_id, property_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal property_record_link As Integer, ByVal userState As Object)
            ' Creates this operation's callback field once and keeps it.
            If (Me.fensavo_create_tool_setting_tool_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_tool_setting_tool_propertyOperationCompleted = AddressOf Me.Onfensavo_create_tool_setting_tool_propertyOperationCompleted
            End If
            ' Sends the request in the background; completion goes through the private handler
            ' below.
            Me.InvokeAsync("fensavo_create_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, property_record_link}, Me.fensavo_create_tool_setting_tool_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_tool_setting_tool_propertyOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome is dropped.
            If (Not (Me.fensavo_create_tool_setting_tool_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw completion data is repackaged into the operation's typed args.
                RaiseEvent fensavo_create_tool_setting_tool_propertyCompleted(Me, New fensavo_create_tool_setting_tool_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The binding is the same as the other queries; the reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_setting_tool_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_ids As String, ByVal tool_type_record_no As Integer) As System.Data.DataSet
            ' tool_ids is a single string sent unchanged, so any list it holds must already be in
            ' the form the service expects; nothing here splits or joins values.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_setting_tool_property", New Object() {company_id, company_key, tool_ids, tool_type_record_no})
            ' Gives Nothing when the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_ids As String, ByVal tool_type_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking call.
            Return Me.BeginInvoke("fensavo_get_tool_setting_tool_property", New Object() {company_id, company_key, tool_ids, tool_type_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_tool_setting_tool_property(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows failures and then casts the first element to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_ids As String, ByVal tool_type_record_no As Integer)
            ' Passes Nothing as user state.
            Me.fensavo_get_tool_setting_tool_propertyAsync(company_id, company_key, tool_ids, tool_type_record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_ids As String, ByVal tool_type_record_no As Integer, ByVal userState As Object)
            ' The callback is cached after its first creation.
            If (Me.fensavo_get_tool_setting_tool_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_setting_tool_propertyOperationCompleted = AddressOf Me.Onfensavo_get_tool_setting_tool_propertyOperationCompleted
            End If
            ' The result is delivered only through the Completed event.
            Me.InvokeAsync("fensavo_get_tool_setting_tool_property", New Object() {company_id, company_key, tool_ids, tool_type_record_no}, Me.fensavo_get_tool_setting_tool_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_setting_tool_propertyOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is lost.
            If (Not (Me.fensavo_get_tool_setting_tool_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the raw results together with error, cancel flag and user
                ' state.
                RaiseEvent fensavo_get_tool_setting_tool_propertyCompleted(Me, New fensavo_get_tool_setting_tool_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp; and a line continuation; the pieces
        ''' join at compile time with no space, and the joined text must equal the action the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_machine_setting_tool_type_p" & _ 
            "roperty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_machine_setting_tool_type_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal tool_id As String, ByVal tool_type_record_no As Integer) As System.Data.DataSet
            ' machine_ids and tool_id are strings and tool_type_record_no is an Integer, sent
            ' fifth; the order must match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_machine_setting_tool_type_property", New Object() {company_id, company_key, machine_ids, tool_id, tool_type_record_no})
            ' Returns Nothing when the reply has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_tool_machine_setting_tool_type_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal tool_id As String, ByVal tool_type_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same five-argument order.
            Return Me.BeginInvoke("fensavo_get_tool_machine_setting_tool_type_property", New Object() {company_id, company_key, machine_ids, tool_id, tool_type_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_tool_machine_setting_tool_type_property(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the finished query, rethrowing any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_tool_machine_setting_tool_type_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal tool_id As String, ByVal tool_type_record_no As Integer)
            ' Passes Nothing as user state.
            Me.fensavo_get_tool_machine_setting_tool_type_propertyAsync(company_id, company_key, machine_ids, tool_id, tool_type_record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_machine_setting_tool_type_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal tool_id As String, ByVal tool_type_record_no As Integer, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance for this operation.
            If (Me.fensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted = AddressOf Me.Onfensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted
            End If
            ' The DataSet reply arrives through the Completed event.
            Me.InvokeAsync("fensavo_get_tool_machine_setting_tool_type_property", New Object() {company_id, company_key, machine_ids, tool_id, tool_type_record_no}, Me.fensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted(ByVal arg As Object)
            ' The reply is discarded unless a handler is attached.
            If (Not (Me.fensavo_get_tool_machine_setting_tool_type_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the completion data for subscribers.
                RaiseEvent fensavo_get_tool_machine_setting_tool_type_propertyCompleted(Me, New fensavo_get_tool_machine_setting_tool_type_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This report operation uses the same Literal/Wrapped binding; its action must match
        ''' exactly, including the trailing digits.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_16_1_87", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_16_1_87(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String) As System.Data.DataSet
            ' Eight arguments go in order. strFom_shift, strTom_shift, strOrder_by_criteria and
            ' machine_filter are strings sent unchanged, and group_by is the only Integer, sent
            ' seventh.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_16_1_87", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter})
            ' A missing DataSet comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_TAK_data_16_1_87(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches the blocking call, element for element.
            Return Me.BeginInvoke("fensavo_report_TAK_data_16_1_87", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_TAK_data_16_1_87(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks for the report, rethrows errors, then casts to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_TAK_data_16_1_87Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String)
            ' Passes Nothing as user state.
            Me.fensavo_report_TAK_data_16_1_87Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_TAK_data_16_1_87Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String, ByVal userState As Object)
            ' Creates this report's callback on first use.
            If (Me.fensavo_report_TAK_data_16_1_87OperationCompleted Is Nothing) Then
                Me.fensavo_report_TAK_data_16_1_87OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_16_1_87OperationCompleted
            End If
            ' The report result is delivered through the Completed event.
            Me.InvokeAsync("fensavo_report_TAK_data_16_1_87", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter}, Me.fensavo_report_TAK_data_16_1_87OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_TAK_data_16_1_87OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the report result is dropped.
            If (Not (Me.fensavo_report_TAK_data_16_1_87CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results go unchanged into the typed args.
                RaiseEvent fensavo_report_TAK_data_16_1_87Completed(Me, New fensavo_report_TAK_data_16_1_87CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This report differs from the previous one only in its action and in an extra trailing
        ''' Double parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_16_1_124", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_16_1_124(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String, ByVal min_order_time As Double) As System.Data.DataSet
            ' min_order_time is a Double appended as the ninth element, so the first eight
            ' arguments keep the same positions as in the previous report.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_16_1_124", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time})
            ' Gives Nothing when the response has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_TAK_data_16_1_124(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String, ByVal min_order_time As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Double must stay last here too, matching the blocking call.
            Return Me.BeginInvoke("fensavo_report_TAK_data_16_1_124", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_TAK_data_16_1_124(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault, then reads the first element as a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_TAK_data_16_1_124Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal machine_filter As String, ByVal min_order_time As Double)
            ' Forwards every argument plus Nothing as user state to the overload that accepts a
            ' state object.
            Me.fensavo_report_TAK_data_16_1_124Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, machine_filter, min_order_time, Nothing)
        End Sub
        
    End Class
    
End Namespace
