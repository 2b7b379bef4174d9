' Wraps a set of remote SOAP operations as methods of a client proxy, offering each operation in
' up to three calling styles: a blocking call through Invoke, a Begin/End pair built on
' BeginInvoke and EndInvoke, and an event-based call through InvokeAsync whose completion handler
' raises a matching Completed event. Every style packs its arguments into an object array in
' parameter order, with company_id and company_key always first, and the blocking and End forms
' unwrap the single return value from element 0 of the results array. The event-based style stores
' its completion delegate in a per-operation field on first use and raises its event only when a
' handler is attached. Several operations carry DataSet objects in one or both directions, so rows
' and schema travel as XML inside the SOAP body.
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
    ''' Event-based start of the call with the largest argument list here: 58 values plus userState.
    ''' The values go positionally, so adding, removing or reordering a parameter must be matched in
    ''' the array below. Dates such as create_date, due_date and cancel_date travel as plain strings
    ''' in whatever format the caller supplies, because nothing here parses or checks them. The Sub
    ''' returns at once, and success, fault or cancellation reaches callers only through the
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_start_internal_activity_21_12_1Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As String, ByVal due_date As String, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancelled_action_list As Integer, ByVal quantity_to_create As Integer, ByVal multiple_order_setting As Integer, ByVal output_on_create_create_activity As Integer, ByVal output_on_create_create_after As Double, ByVal output_on_create_enter_time As Boolean, ByVal output_on_create_mail_address As String, ByVal output_on_create_mail_title As String, ByVal output_on_create_mail_message As String, ByVal output_on_create_action_list As Integer, ByVal output_quantity_to_create_on_create As Integer, ByVal output_on_ok_message_group As String, ByVal output_on_deviation_message_group As String, ByVal output_on_cancel_message_group As String, ByVal output_on_create_message_group As String, ByVal start_manually As Boolean, ByVal userState As Object)
        ' The completion delegate is built once and kept in its field, so later calls reuse it
        ' instead of creating a new one each time.
        If (Me.fensavo_start_internal_activity_21_12_1OperationCompleted Is Nothing) Then
            Me.fensavo_start_internal_activity_21_12_1OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_21_12_1OperationCompleted
        End If
        ' userState comes back unchanged in the completion arguments, which lets a caller with
        ' several calls in flight tell them apart. It is also the key that CancelAsync uses to
        ' pick which pending call to cancel.
        Me.InvokeAsync("fensavo_start_internal_activity_21_12_1", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, quantity_to_create, multiple_order_setting, output_on_create_create_activity, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list, output_quantity_to_create_on_create, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group, start_manually}, Me.fensavo_start_internal_activity_21_12_1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes. It is posted through the synchronization context captured
    ''' when the call started, so a call started on a UI thread delivers its event back on that
    ''' thread.
    ''' </summary>
    Private Sub Onfensavo_start_internal_activity_21_12_1OperationCompleted(ByVal arg As Object)
        ' In Visual Basic the field with the Event suffix is the hidden delegate behind the
        ' Completed event, and it is Nothing while no handler is attached. With no subscriber, the
        ' outcome of the call, including any error, is simply not reported.
        If (Not (Me.fensavo_start_internal_activity_21_12_1CompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that InvokeAsync built for this call. It carries
            ' the raw results array, any exception, the cancelled flag and the caller's userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four parts pass unchanged into the operation-specific argument type, so handlers
            ' see exactly what the protocol layer produced.
            RaiseEvent fensavo_start_internal_activity_21_12_1Completed(Me, New fensavo_start_internal_activity_21_12_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAP action and both namespaces. With the Wrapped style the four
    ''' arguments become child elements of one wrapper element named after the operation, and
    ''' Literal use writes them by XML schema rather than SOAP encoding. Changing the action or a
    ''' namespace changes which server operation the request matches.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_sf228_scrap", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_verify_sf228_scrap(ByVal company_id As String, ByVal company_key As String, ByVal iCard_no As Integer, ByVal dblScrap_qty As Double) As String
        ' Invoke looks this method up by the name string through reflection to read its attribute
        ' and parameter names, so the string must stay identical to the method's own name. The
        ' call blocks until the response arrives or the protocol's Timeout expires, and a server
        ' fault is thrown here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_verify_sf228_scrap", New Object() {company_id, company_key, iCard_no, dblScrap_qty})
        ' The response carries exactly one return value, at index 0. When the server returns no
        ' value, results(0) is Nothing and so is the String handed back.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin half of the IAsyncResult pattern: it starts the request and returns at once. callback,
    ''' if not Nothing, runs when the response arrives, and asyncState is exposed as the AsyncState
    ''' of the returned IAsyncResult. Each Begin call should be paired with one call to the matching
    ''' End method so the results or error are collected.
    ''' </summary>
    Public Function Beginfensavo_verify_sf228_scrap(ByVal company_id As String, ByVal company_key As String, ByVal iCard_no As Integer, ByVal dblScrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_verify_sf228_scrap", New Object() {company_id, company_key, iCard_no, dblScrap_qty}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_verify_sf228_scrap(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the request has not finished yet, then returns the results or
        ' rethrows the exception raised during the call. Errors from a call started with Begin
        ' therefore surface here and not in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing. That is adequate for a single outstanding call, but
    ''' handlers then have no way to tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_verify_sf228_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal iCard_no As Integer, ByVal dblScrap_qty As Double)
        Me.fensavo_verify_sf228_scrapAsync(company_id, company_key, iCard_no, dblScrap_qty, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_verify_sf228_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal iCard_no As Integer, ByVal dblScrap_qty As Double, ByVal userState As Object)
        ' Same lazy setup as the other event-based methods: the field stays Nothing until the
        ' first asynchronous call of this operation and then keeps its delegate.
        If (Me.fensavo_verify_sf228_scrapOperationCompleted Is Nothing) Then
            Me.fensavo_verify_sf228_scrapOperationCompleted = AddressOf Me.Onfensavo_verify_sf228_scrapOperationCompleted
        End If
        ' InvokeAsync serializes the array against the signature of the synchronous method the
        ' name string refers to. The order here must therefore match that method's parameters:
        ' company_id, company_key, iCard_no, dblScrap_qty.
        Me.InvokeAsync("fensavo_verify_sf228_scrap", New Object() {company_id, company_key, iCard_no, dblScrap_qty}, Me.fensavo_verify_sf228_scrapOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' One Completed event serves every in-flight call of this operation, so a handler that starts
    ''' overlapping calls must read UserState to know which call finished.
    ''' </summary>
    Private Sub Onfensavo_verify_sf228_scrapOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_verify_sf228_scrapCompletedEvent) Is Nothing) Then
            ' Error is non-Nothing when the call failed, and then the results array holds no
            ' usable return value, so handlers should check it before reading the result.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_verify_sf228_scrapCompleted(Me, New fensavo_verify_sf228_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the two leading arguments that every operation here sends, and the response body
    ''' is a whole DataSet rather than a scalar.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dashboard_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_dashboard_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The DataSet is rebuilt from the XML response, so each call yields a fresh object that
        ' shares nothing with earlier results.
        Dim results() As Object = Me.Invoke("fensavo_get_dashboard_list", New Object() {company_id, company_key})
        ' CType to DataSet is a plain reference conversion here. A response value of another type
        ' would throw InvalidCastException, while a missing one returns Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Unlike the event form, the AsyncCallback given here is not marshalled back to the caller's
    ''' synchronization context. It may run on a pool thread, so UI updates from it need their own
    ''' marshalling.
    ''' </summary>
    Public Function Beginfensavo_get_dashboard_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_dashboard_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_dashboard_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks the calling thread if the response has not arrived yet, which makes calling it
        ' from inside the callback the non-blocking way to collect the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_dashboard_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Delegates to the full overload with no userState, so all completions of this form look
        ' alike to the handler.
        Me.fensavo_get_dashboard_listAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_dashboard_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The lazy delegate check keeps the handler bound to this instance's own completion
        ' method, so events fire on the proxy that started the call.
        If (Me.fensavo_get_dashboard_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_dashboard_listOperationCompleted = AddressOf Me.Onfensavo_get_dashboard_listOperationCompleted
        End If
        ' Only the two leading values are sent; the wrapper element for this operation carries no
        ' other children.
        Me.InvokeAsync("fensavo_get_dashboard_list", New Object() {company_id, company_key}, Me.fensavo_get_dashboard_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_dashboard_listOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the fetched DataSet is discarded after the request completes.
        If (Not (Me.fensavo_get_dashboard_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_dashboard_listCompleted(Me, New fensavo_get_dashboard_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a DataSet as input and receives status text back, following the same wrapped-literal
    ''' SOAP layout as the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/update_sys_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function update_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal dsCentral As System.Data.DataSet) As String
        ' dsCentral is written into the request as XML with its schema in DiffGram form, so row
        ' states and original values go along with current values. Calling AcceptChanges before
        ' sending would mark every row as unchanged in the message. The server works on the
        ' transmitted copy, so nothing it changes reaches this object.
        Dim results() As Object = Me.Invoke("update_sys_status", New Object() {company_id, company_key, dsCentral})
        ' Only the returned string reports the outcome. No modified DataSet comes back from this
        ' operation.
        Return CType(results(0),String)
    End Function
    
    Public Function Beginupdate_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal dsCentral As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The DataSet is serialized when the request is written, so changing dsCentral after Begin
        ' returns but before the request is sent could alter what travels; leaving it untouched
        ' until End keeps the sent content predictable.
        Return Me.BeginInvoke("update_sys_status", New Object() {company_id, company_key, dsCentral}, callback, asyncState)
    End Function
    
    Public Function Endupdate_sys_status(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub update_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsCentral As System.Data.DataSet)
        ' Passes Nothing as userState, so overlapping calls through this overload cannot be told
        ' apart in the Completed handler.
        Me.update_sys_statusAsync(company_id, company_key, dsCentral, Nothing)
    End Sub
    
    Public Overloads Sub update_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsCentral As System.Data.DataSet, ByVal userState As Object)
        If (Me.update_sys_statusOperationCompleted Is Nothing) Then
            Me.update_sys_statusOperationCompleted = AddressOf Me.Onupdate_sys_statusOperationCompleted
        End If
        ' The array order company_id, company_key, dsCentral matches the synchronous method's
        ' parameters, which InvokeAsync uses for the element names.
        Me.InvokeAsync("update_sys_status", New Object() {company_id, company_key, dsCentral}, Me.update_sys_statusOperationCompleted, userState)
    End Sub
    
    Private Sub Onupdate_sys_statusOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call was started still receive this completion, because the
        ' check reads the event delegate only when the call ends.
        If (Not (Me.update_sys_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent update_sys_statusCompleted(Me, New update_sys_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Request carries only company_id and company_key. Whatever tables and columns the returned
    ''' DataSet holds are defined by the server's reply, not by this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_planned_work_order_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_empty_planned_work_order_dataset(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A blocking call: a slow server holds the caller's thread for up to the proxy Timeout.
        Dim results() As Object = Me.Invoke("fensavo_get_empty_planned_work_order_dataset", New Object() {company_id, company_key})
        ' If the server sends no DataSet, the caller gets Nothing and must check for it before
        ' touching Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_empty_planned_work_order_dataset(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns the IAsyncResult at once; its IsCompleted and AsyncWaitHandle let a caller poll
        ' or wait instead of supplying a callback.
        Return Me.BeginInvoke("fensavo_get_empty_planned_work_order_dataset", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_empty_planned_work_order_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Mirrors the blocking form's index-0 unwrap, so both styles give callers the same DataSet
        ' type and the same Nothing case.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_empty_planned_work_order_datasetAsync(ByVal company_id As String, ByVal company_key As String)
        ' Shorthand with no userState; the result is delivered only through this operation's
        ' Completed event.
        Me.fensavo_get_empty_planned_work_order_datasetAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_empty_planned_work_order_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_empty_planned_work_order_datasetOperationCompleted Is Nothing) Then
            Me.fensavo_get_empty_planned_work_order_datasetOperationCompleted = AddressOf Me.Onfensavo_get_empty_planned_work_order_datasetOperationCompleted
        End If
        ' Any number of these calls may be in flight at once, and each completes through the same
        ' cached delegate.
        Me.InvokeAsync("fensavo_get_empty_planned_work_order_dataset", New Object() {company_id, company_key}, Me.fensavo_get_empty_planned_work_order_datasetOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_empty_planned_work_order_datasetOperationCompleted(ByVal arg As Object)
        ' Skips constructing the argument object entirely when nobody listens.
        If (Not (Me.fensavo_get_empty_planned_work_order_datasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_empty_planned_work_order_datasetCompleted(Me, New fensavo_get_empty_planned_work_order_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action string is split across two lines with &amp; _ only for line length; the
    ''' joined value must stay byte-for-byte the operation path, or the request is sent with a
    ''' different SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_planned_work_order_mater"& _ 
        "ial_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_empty_planned_work_order_material_dataset(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The name string here is the full method name, unsplit, because reflection matches it
        ' against the method declared just above.
        Dim results() As Object = Me.Invoke("fensavo_get_empty_planned_work_order_material_dataset", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_empty_planned_work_order_material_dataset(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin and End are separate methods, so the IAsyncResult returned here is the only link
        ' between the request and its result; losing it loses the response.
        Return Me.BeginInvoke("fensavo_get_empty_planned_work_order_material_dataset", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_empty_planned_work_order_material_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any transport or SOAP fault from the call, so callers using Begin/End must wrap
        ' this call, not Begin, to catch server errors.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_empty_planned_work_order_material_datasetAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_empty_planned_work_order_material_datasetAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_empty_planned_work_order_material_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field for this operation is independent of the others, so each operation's
        ' first asynchronous call sets only its own field.
        If (Me.fensavo_get_empty_planned_work_order_material_datasetOperationCompleted Is Nothing) Then
            Me.fensavo_get_empty_planned_work_order_material_datasetOperationCompleted = AddressOf Me.Onfensavo_get_empty_planned_work_order_material_datasetOperationCompleted
        End If
        ' Completion for this call goes through the cached delegate to the handler below and, from
        ' there, to any subscribers.
        Me.InvokeAsync("fensavo_get_empty_planned_work_order_material_dataset", New Object() {company_id, company_key}, Me.fensavo_get_empty_planned_work_order_material_datasetOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_empty_planned_work_order_material_datasetOperationCompleted(ByVal arg As Object)
        ' The Completed event is raised from the posted callback, never from inside InvokeAsync
        ' itself, so a handler cannot run before the starting method has returned.
        If (Not (Me.fensavo_get_empty_planned_work_order_material_datasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_empty_planned_work_order_material_datasetCompleted(Me, New fensavo_get_empty_planned_work_order_material_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' As with the earlier split attribute, the two string pieces must concatenate to the exact
    ''' operation path.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_work_order_materials_on_ca"& _ 
        "rd_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_planned_work_order_materials_on_card_no(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_order_materials As System.Data.DataSet) As System.Data.DataSet
        ' The DataSet goes out as XML and a separate DataSet comes back. The returned object is
        ' not dsPlanned_order_materials, so callers wanting the server's version of the rows must
        ' use the return value rather than the argument.
        Dim results() As Object = Me.Invoke("fensavo_update_planned_work_order_materials_on_card_no", New Object() {company_id, company_key, dsPlanned_order_materials})
        ' The reply is rebuilt into a new DataSet; if the server returns none, the caller gets
        ' Nothing and the sent DataSet is unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_update_planned_work_order_materials_on_card_no(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_order_materials As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The outgoing DataSet is carried inside the argument array held by the pending call until
        ' the request is written.
        Return Me.BeginInvoke("fensavo_update_planned_work_order_materials_on_card_no", New Object() {company_id, company_key, dsPlanned_order_materials}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_planned_work_order_materials_on_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_update_planned_work_order_materials_on_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_order_materials As System.Data.DataSet)
        ' Forwards with userState Nothing; a caller sending several material sets at once should
        ' use the overload with userState to match each reply to its input.
        Me.fensavo_update_planned_work_order_materials_on_card_noAsync(company_id, company_key, dsPlanned_order_materials, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_planned_work_order_materials_on_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_order_materials As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_update_planned_work_order_materials_on_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_update_planned_work_order_materials_on_card_noOperationCompleted = AddressOf Me.Onfensavo_update_planned_work_order_materials_on_card_noOperationCompleted
        End If
        ' Order of the three values follows the synchronous signature, with the DataSet last.
        Me.InvokeAsync("fensavo_update_planned_work_order_materials_on_card_no", New Object() {company_id, company_key, dsPlanned_order_materials}, Me.fensavo_update_planned_work_order_materials_on_card_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_planned_work_order_materials_on_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_planned_work_order_materials_on_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the server's returned DataSet inside the results array carried by
            ' the event arguments, not the DataSet that was sent.
            RaiseEvent fensavo_update_planned_work_order_materials_on_card_noCompleted(Me, New fensavo_update_planned_work_order_materials_on_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends dsOperation_texts and receives a DataSet back, so the same rule applies as for the
    ''' materials update: the reply is a new object, not the argument modified in place.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_operation_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_operation_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsOperation_texts As System.Data.DataSet) As System.Data.DataSet
        ' A server fault is thrown here before any result is read, so a failed update leaves the
        ' caller with no returned DataSet at all.
        Dim results() As Object = Me.Invoke("fensavo_update_operation_texts", New Object() {company_id, company_key, dsOperation_texts})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_update_operation_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsOperation_texts As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The DataSet argument is captured in the array now, and later edits to it by the caller
        ' are not coordinated with the pending request.
        Return Me.BeginInvoke("fensavo_update_operation_texts", New Object() {company_id, company_key, dsOperation_texts}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_update_operation_texts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unwrap as the blocking form; with Option Strict Off the explicit CType still does
        ' the conversion, so the return type stays strongly typed.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_update_operation_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOperation_texts As System.Data.DataSet)
        Me.fensavo_update_operation_textsAsync(company_id, company_key, dsOperation_texts, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form for the text update, mirroring the materials update pattern and using its
    ''' own delegate field and event.
    ''' </summary>
    Public Overloads Sub fensavo_update_operation_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOperation_texts As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_update_operation_textsOperationCompleted Is Nothing) Then
            Me.fensavo_update_operation_textsOperationCompleted = AddressOf Me.Onfensavo_update_operation_textsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_operation_texts", New Object() {company_id, company_key, dsOperation_texts}, Me.fensavo_update_operation_textsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_operation_textsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome of the text update, including any failure, is not
        ' reported anywhere.
        If (Not (Me.fensavo_update_operation_textsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_operation_textsCompleted(Me, New fensavo_update_operation_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No input beyond the two leading values; each call fetches a DataSet built entirely by the
    ''' server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_operation_texts_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_empty_operation_texts_dataset(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Reflection on the name string finds this method and its attribute, so renaming the
        ' method alone would break the call.
        Dim results() As Object = Me.Invoke("fensavo_get_empty_operation_texts_dataset", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_empty_operation_texts_dataset(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name as the blocking form, so both reach the same server
        ' operation with the same SOAP action.
        Return Me.BeginInvoke("fensavo_get_empty_operation_texts_dataset", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_empty_operation_texts_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_empty_operation_texts_datasetAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_empty_operation_texts_datasetAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_empty_operation_texts_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_empty_operation_texts_datasetOperationCompleted Is Nothing) Then
            ' Assigned once per proxy instance; creating a new proxy starts again with an
            ' unassigned field.
            Me.fensavo_get_empty_operation_texts_datasetOperationCompleted = AddressOf Me.Onfensavo_get_empty_operation_texts_datasetOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_empty_operation_texts_dataset", New Object() {company_id, company_key}, Me.fensavo_get_empty_operation_texts_datasetOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_empty_operation_texts_datasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_empty_operation_texts_datasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event argument object is built fresh for each completion, so handlers may keep
            ' it without it being overwritten by a later call.
            RaiseEvent fensavo_get_empty_operation_texts_datasetCompleted(Me, New fensavo_get_empty_operation_texts_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another action string split with &amp; _ purely for line length; the two halves together
    ''' must equal the full operation path.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_process_parameters_for_com"& _ 
        "pany", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_process_parameters_for_company(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Returns a DataSet for the given company_id and company_key only; nothing else narrows
        ' what the server sends back.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_machine_process_parameters_for_company(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Callers must keep the IAsyncResult and pass it to the End method to receive the DataSet
        ' or the fault.
        Return Me.BeginInvoke("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_machine_process_parameters_for_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_machine_process_parameters_for_companyAsync(ByVal company_id As String, ByVal company_key As String)
        ' Same forwarding as the other short overloads, with Nothing as userState.
        Me.fensavo_get_machine_process_parameters_for_companyAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_machine_process_parameters_for_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted = AddressOf Me.Onfensavo_get_machine_process_parameters_for_companyOperationCompleted
        End If
        ' Sends only the two leading values, like the other fetch operations in this file.
        Me.InvokeAsync("fensavo_get_machine_process_parameters_for_company", New Object() {company_id, company_key}, Me.fensavo_get_machine_process_parameters_for_companyOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_process_parameters_for_companyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_process_parameters_for_companyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event argument type is specific to this operation, so handlers for other
            ' operations cannot be attached to this event by mistake.
            RaiseEvent fensavo_get_machine_process_parameters_for_companyCompleted(Me, New fensavo_get_machine_process_parameters_for_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Plain fetch with the same two-value request shape and a DataSet response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_lines_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_lines_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the reply arrives; for a UI caller the event-based form avoids freezing the
        ' thread while waiting.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_lines_list", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_machine_lines_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the fetch and returns immediately, leaving the result to be collected through the
        ' End method.
        Return Me.BeginInvoke("fensavo_get_machine_lines_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_machine_lines_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A non-DataSet reply would throw InvalidCastException here, while an absent reply returns
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_machine_lines_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.fensavo_get_machine_lines_listAsync(company_id, company_key, Nothing)
    End Sub
    
End Class
