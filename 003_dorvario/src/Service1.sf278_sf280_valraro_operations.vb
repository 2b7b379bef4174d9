' Client-side calls to a remote SOAP web service, built on SoapHttpClientProtocol. The calling
' methods put their arguments into an Object array in parameter order and pass it to the base
' class, which sends a document/literal wrapped request and returns the reply with the return
' value in element 0. Most operations come in three forms: a blocking call, a Begin/End pair for
' the IAsyncResult pattern, and event-based Async overloads with a private completion handler. The
' event-based form keeps one lazily created completion delegate per operation in a field, and
' raises the matching Completed event only while a handler is subscribed. Most operations send a
' company_id and company_key pair ahead of their own arguments.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Data
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Math



Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Same completion pattern for get_orders_by_customer_valraro. Error and Cancelled are
    ''' forwarded to the handler and never thrown here.
    ''' </summary>
    Private Sub Onget_orders_by_customer_valraroOperationCompleted(ByVal arg As Object)
        ' In VB, Is binds tighter than Not, so this test reads Not (event field Is Nothing). The
        ' event args are built and raised only while at least one handler is subscribed; otherwise
        ' the finished result is not seen anywhere.
        If (Not (Me.get_orders_by_customer_valraroCompletedEvent) Is Nothing) Then
            ' The base class passes the callback a plain Object, so it has to be cast back to
            ' InvokeCompletedEventArgs before Results, Error, Cancelled and UserState can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState comes back exactly as it was given to InvokeAsync, which is how a handler
            ' matches this completion to the call that started it.
            RaiseEvent get_orders_by_customer_valraroCompleted(Me, New get_orders_by_customer_valraroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute sets the SOAPAction and the request and response namespaces. Literal use with
    ''' Wrapped style puts the three arguments as child elements of one wrapper element named after
    ''' the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/should_tool_be_transferred", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function should_tool_be_transferred(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
        ' Invoke blocks until the response arrives and pairs array values with this method's
        ' parameters by position, so the array order must follow the signature. A SOAP fault or
        ' transport failure surfaces here as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("should_tool_be_transferred", New Object() {company_id, company_key, tool_id})
        ' results(0) holds the return value. If it deserializes as Nothing, CType to Boolean gives
        ' False, so a False result also covers a missing value.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Starts the same call without blocking. The returned IAsyncResult must later go to
    ''' Endshould_tool_be_transferred, which is where the result or any failure appears; callback,
    ''' when given, runs once the response is ready.
    ''' </summary>
    Public Function Beginshould_tool_be_transferred(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("should_tool_be_transferred", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function

    Public Function Endshould_tool_be_transferred(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits if the call is still running and rethrows any failure from it, so
        ' exceptions from the asynchronous call only become visible at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so completions of several concurrent calls made through this
    ''' overload cannot be told apart by state in the event handler.
    ''' </summary>
    Public Overloads Sub should_tool_be_transferredAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
        Me.should_tool_be_transferredAsync(company_id, company_key, tool_id, Nothing)
    End Sub

    Public Overloads Sub should_tool_be_transferredAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
        ' The SendOrPostCallback is created on first use and cached in this field, so every later
        ' call reuses the same delegate instead of allocating a new one.
        If (Me.should_tool_be_transferredOperationCompleted Is Nothing) Then
            Me.should_tool_be_transferredOperationCompleted = AddressOf Me.Onshould_tool_be_transferredOperationCompleted
        End If
        ' Returns at once. InvokeAsync captures the caller's synchronization context and posts the
        ' completion back through it, so in a UI application the handler and the event run on the
        ' calling thread.
        Me.InvokeAsync("should_tool_be_transferred", New Object() {company_id, company_key, tool_id}, Me.should_tool_be_transferredOperationCompleted, userState)
    End Sub

    Private Sub Onshould_tool_be_transferredOperationCompleted(ByVal arg As Object)
        ' Unlike the Begin/End pair, the event form never rethrows. If nothing is subscribed, both
        ' the result and any error of the call are dropped here.
        If (Not (Me.should_tool_be_transferredCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent should_tool_be_transferredCompleted(Me, New should_tool_be_transferredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' p_order is an Integer, so it is serialized as an XML integer element, while company_id and
    ''' company_key go as text elements in that order before it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF278_get_wo_materials_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_SF278_get_wo_materials_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As System.Data.DataSet
        ' Invoke deserializes the response into a new DataSet built from the reply XML, so the
        ' caller gets its own object rather than one shared with other calls.
        Dim results() As Object = Me.Invoke("fensavo_SF278_get_wo_materials_by_p_order", New Object() {company_id, company_key, p_order})
        ' If the reply carries no DataSet, CType yields Nothing, so callers need to check for
        ' Nothing before reading Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_SF278_get_wo_materials_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState are not sent to the service; they only reach the completion
        ' side, through the callback and IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_SF278_get_wo_materials_by_p_order", New Object() {company_id, company_key, p_order}, callback, asyncState)
    End Function

    Public Function Endfensavo_SF278_get_wo_materials_by_p_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast fails with InvalidCastException only when element 0 is some other type; Nothing
        ' passes through unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_SF278_get_wo_materials_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
        ' The three-argument form keeps no logic of its own, so delegate caching and dispatch live
        ' in one place, the four-argument overload.
        Me.fensavo_SF278_get_wo_materials_by_p_orderAsync(company_id, company_key, p_order, Nothing)
    End Sub

    Public Overloads Sub fensavo_SF278_get_wo_materials_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
        ' Two threads racing past this check may both assign, but each delegate points at the same
        ' handler, so either assignment leads to the same completion path.
        If (Me.fensavo_SF278_get_wo_materials_by_p_orderOperationCompleted Is Nothing) Then
            Me.fensavo_SF278_get_wo_materials_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_SF278_get_wo_materials_by_p_orderOperationCompleted
        End If
        ' The array order must match the parameters of fensavo_SF278_get_wo_materials_by_p_order,
        ' or the values reach the wrong elements.
        Me.InvokeAsync("fensavo_SF278_get_wo_materials_by_p_order", New Object() {company_id, company_key, p_order}, Me.fensavo_SF278_get_wo_materials_by_p_orderOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_SF278_get_wo_materials_by_p_orderOperationCompleted(ByVal arg As Object)
        ' Reached after success, after a failure, or after CancelAsync with this call's userState;
        ' the Cancelled flag in the args tells the last case apart from the others.
        If (Not (Me.fensavo_SF278_get_wo_materials_by_p_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_SF278_get_wo_materials_by_p_orderCompleted(Me, New fensavo_SF278_get_wo_materials_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The DataSet argument is serialized into the request body together with its contents, so the
    ''' request grows with the size of dsInput_data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_wo_material_trace_log", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_wo_material_trace_log(ByVal company_id As String, ByVal company_key As String, ByVal dsInput_data As System.Data.DataSet) As String
        ' dsInput_data is serialized during this blocking call, so changes made to the DataSet
        ' after Invoke returns never reach the service.
        Dim results() As Object = Me.Invoke("fensavo_update_wo_material_trace_log", New Object() {company_id, company_key, dsInput_data})
        ' The reply is a String; a missing value casts to Nothing, not to an empty string.
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_update_wo_material_trace_log(ByVal company_id As String, ByVal company_key As String, ByVal dsInput_data As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState comes back through IAsyncResult.AsyncState, which lets callback code find its
        ' context without keeping shared fields.
        Return Me.BeginInvoke("fensavo_update_wo_material_trace_log", New Object() {company_id, company_key, dsInput_data}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_wo_material_trace_log(ByVal asyncResult As System.IAsyncResult) As String
        ' Must receive the IAsyncResult returned by Beginfensavo_update_wo_material_trace_log;
        ' EndInvoke rethrows any failure of that call here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_update_wo_material_trace_logAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsInput_data As System.Data.DataSet)
        Me.fensavo_update_wo_material_trace_logAsync(company_id, company_key, dsInput_data, Nothing)
    End Sub

    Public Overloads Sub fensavo_update_wo_material_trace_logAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsInput_data As System.Data.DataSet, ByVal userState As Object)
        ' Each operation has its own delegate field pointing at its own handler. Putting another
        ' operation's delegate in this field would raise the wrong Completed event.
        If (Me.fensavo_update_wo_material_trace_logOperationCompleted Is Nothing) Then
            Me.fensavo_update_wo_material_trace_logOperationCompleted = AddressOf Me.Onfensavo_update_wo_material_trace_logOperationCompleted
        End If
        ' The array holds a reference to the caller's DataSet, so the proxy serializes whatever
        ' the DataSet contains at the moment the request is written.
        Me.InvokeAsync("fensavo_update_wo_material_trace_log", New Object() {company_id, company_key, dsInput_data}, Me.fensavo_update_wo_material_trace_logOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_update_wo_material_trace_logOperationCompleted(ByVal arg As Object)
        ' The handler runs on the context captured by InvokeAsync, so on a UI thread any long work
        ' done in subscribers holds that thread up.
        If (Not (Me.fensavo_update_wo_material_trace_logCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_wo_material_trace_logCompleted(Me, New fensavo_update_wo_material_trace_logCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' machine_id is sent as a string element after the two company arguments; the reply is one
    ''' Boolean element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf278_pallet_flag_printout_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sf278_pallet_flag_printout_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Invoke builds the SOAP envelope from this array, posts it to the proxy's Url, and
        ' returns the deserialized reply values with the return value first.
        Dim results() As Object = Me.Invoke("fensavo_get_sf278_pallet_flag_printout_status", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The IAsyncResult returned here can also be waited on through its AsyncWaitHandle instead of
    ''' supplying a callback.
    ''' </summary>
    Public Function Beginfensavo_get_sf278_pallet_flag_printout_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sf278_pallet_flag_printout_status", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_sf278_pallet_flag_printout_status(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply without a value reads as False after the CType, the same as an explicit False.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_get_sf278_pallet_flag_printout_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Nothing as userState means the handler cannot tell overlapping calls for different
        ' machine_id values apart by state alone.
        Me.fensavo_get_sf278_pallet_flag_printout_statusAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_sf278_pallet_flag_printout_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_sf278_pallet_flag_printout_statusOperationCompleted Is Nothing) Then
            Me.fensavo_get_sf278_pallet_flag_printout_statusOperationCompleted = AddressOf Me.Onfensavo_get_sf278_pallet_flag_printout_statusOperationCompleted
        End If
        ' The argument order company_id, company_key, machine_id has to match the synchronous
        ' signature, because the same operation name is sent.
        Me.InvokeAsync("fensavo_get_sf278_pallet_flag_printout_status", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_sf278_pallet_flag_printout_statusOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_sf278_pallet_flag_printout_statusOperationCompleted(ByVal arg As Object)
        ' Raising the event only when the backing event field is set avoids building event args
        ' that nobody reads.
        If (Not (Me.fensavo_get_sf278_pallet_flag_printout_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_sf278_pallet_flag_printout_statusCompleted(Me, New fensavo_get_sf278_pallet_flag_printout_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Four arguments: the two company strings, part_no, and the Integer top_no. Every array for
    ''' this operation below has to keep that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_freight_bill_export_valraro", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_freight_bill_export_valraro(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal top_no As Integer) As System.Data.DataSet
        ' For top_no = 5 the array is {company_id, company_key, part_no, 5}; the Integer is boxed
        ' into the Object array and serialized as an integer element.
        Dim results() As Object = Me.Invoke("fensavo_freight_bill_export_valraro", New Object() {company_id, company_key, part_no, top_no})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_freight_bill_export_valraro(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal top_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-element array as the blocking call, so both forms send identical
        ' requests.
        Return Me.BeginInvoke("fensavo_freight_bill_export_valraro", New Object() {company_id, company_key, part_no, top_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_freight_bill_export_valraro(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The DataSet is rebuilt from the reply only when EndInvoke is called, and any failure of
        ' the call is rethrown there instead.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_freight_bill_export_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal top_no As Integer)
        Me.fensavo_freight_bill_export_valraroAsync(company_id, company_key, part_no, top_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_freight_bill_export_valraroAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal top_no As Integer, ByVal userState As Object)
        If (Me.fensavo_freight_bill_export_valraroOperationCompleted Is Nothing) Then
            Me.fensavo_freight_bill_export_valraroOperationCompleted = AddressOf Me.Onfensavo_freight_bill_export_valraroOperationCompleted
        End If
        ' InvokeAsync returns before any network work finishes; the DataSet reaches subscribers
        ' only through the Completed event args.
        Me.InvokeAsync("fensavo_freight_bill_export_valraro", New Object() {company_id, company_key, part_no, top_no}, Me.fensavo_freight_bill_export_valraroOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_freight_bill_export_valraroOperationCompleted(ByVal arg As Object)
        ' If no one has subscribed by the time the reply arrives, the exported DataSet is
        ' discarded.
        If (Not (Me.fensavo_freight_bill_export_valraroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_freight_bill_export_valraroCompleted(Me, New fensavo_freight_bill_export_valraroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' record_no is an Integer and is the only argument beyond the company pair; the Boolean reply
    ''' is read from results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_additional_SF90_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_additional_SF90_data(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_create_additional_SF90_data", New Object() {company_id, company_key, record_no})
        ' As with the other Boolean operations, a missing reply value converts to False.
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_create_additional_SF90_data(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult must be handed to Endfensavo_create_additional_SF90_data to
        ' get the Boolean or the exception.
        Return Me.BeginInvoke("fensavo_create_additional_SF90_data", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_create_additional_SF90_data(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_create_additional_SF90_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_create_additional_SF90_dataAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_create_additional_SF90_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Created once per proxy instance, so this delegate lives as long as the proxy and is
        ' shared by all its calls to this operation.
        If (Me.fensavo_create_additional_SF90_dataOperationCompleted Is Nothing) Then
            Me.fensavo_create_additional_SF90_dataOperationCompleted = AddressOf Me.Onfensavo_create_additional_SF90_dataOperationCompleted
        End If
        Me.InvokeAsync("fensavo_create_additional_SF90_data", New Object() {company_id, company_key, record_no}, Me.fensavo_create_additional_SF90_dataOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_create_additional_SF90_dataOperationCompleted(ByVal arg As Object)
        ' Error and Cancelled are only passed along here; a handler must check them before reading
        ' the result.
        If (Not (Me.fensavo_create_additional_SF90_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_additional_SF90_dataCompleted(Me, New fensavo_create_additional_SF90_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' strPart_no is the only operation-specific argument and goes third, after company_id and
    ''' company_key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF280_get_number_of_copies", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_SF280_get_number_of_copies(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_SF280_get_number_of_copies", New Object() {company_id, company_key, strPart_no})
        ' The reply DataSet comes from the response XML; Nothing comes back when the reply carries
        ' no DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_SF280_get_number_of_copies(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_SF280_get_number_of_copies", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_SF280_get_number_of_copies(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_SF280_get_number_of_copiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
        Me.fensavo_SF280_get_number_of_copiesAsync(company_id, company_key, strPart_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_SF280_get_number_of_copiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
        ' Same lazy caching as the other operations; the field is shared by concurrent calls
        ' because every call reuses one delegate.
        If (Me.fensavo_SF280_get_number_of_copiesOperationCompleted Is Nothing) Then
            Me.fensavo_SF280_get_number_of_copiesOperationCompleted = AddressOf Me.Onfensavo_SF280_get_number_of_copiesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_SF280_get_number_of_copies", New Object() {company_id, company_key, strPart_no}, Me.fensavo_SF280_get_number_of_copiesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_SF280_get_number_of_copiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_SF280_get_number_of_copiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_SF280_get_number_of_copiesCompleted(Me, New fensavo_SF280_get_number_of_copiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Only the two company arguments are sent, so the request array has two elements, matching the
    ''' two parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_users", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_all_users(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_all_users", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_all_users(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A two-element array here as well; the Begin form adds only callback and asyncState,
        ' which stay on the client.
        Return Me.BeginInvoke("fensavo_get_all_users", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_all_users(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_all_usersAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_all_usersAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_all_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The handler delegate is attached on the first Async call and kept for later ones, so
        ' later calls skip the AddressOf.
        If (Me.fensavo_get_all_usersOperationCompleted Is Nothing) Then
            Me.fensavo_get_all_usersOperationCompleted = AddressOf Me.Onfensavo_get_all_usersOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_all_users", New Object() {company_id, company_key}, Me.fensavo_get_all_usersOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_all_usersOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_all_usersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_all_usersCompleted(Me, New fensavo_get_all_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other operations in this class, only card_no is sent: the request carries no
    ''' company_id or company_key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_Monitor_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_next_Monitor_card_no(ByVal card_no As String) As Integer
        Dim results() As Object = Me.Invoke("fensavo_get_next_Monitor_card_no", New Object() {card_no})
        ' The Integer reply converts to 0 if the value is missing, so a 0 result also covers an
        ' empty reply.
        Return CType(results(0), Integer)
    End Function

    Public Function Beginfensavo_get_next_Monitor_card_no(ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The single-element array matches the one parameter; callback and asyncState are kept
        ' locally for the completion.
        Return Me.BeginInvoke("fensavo_get_next_Monitor_card_no", New Object() {card_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_next_Monitor_card_no(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows any failure, so a failed call never yields an Integer here.
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub fensavo_get_next_Monitor_card_noAsync(ByVal card_no As String)
        Me.fensavo_get_next_Monitor_card_noAsync(card_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_next_Monitor_card_noAsync(ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_next_Monitor_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_next_Monitor_card_noOperationCompleted = AddressOf Me.Onfensavo_get_next_Monitor_card_noOperationCompleted
        End If
        ' card_no is the only element in the array, matching the single parameter of
        ' fensavo_get_next_Monitor_card_no.
        Me.InvokeAsync("fensavo_get_next_Monitor_card_no", New Object() {card_no}, Me.fensavo_get_next_Monitor_card_noOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_next_Monitor_card_noOperationCompleted(ByVal arg As Object)
        ' The Cancelled flag is set when CancelAsync was called with this call's userState before
        ' the reply was handled.
        If (Not (Me.fensavo_get_next_Monitor_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_next_Monitor_card_noCompleted(Me, New fensavo_get_next_Monitor_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' machine_id is the third element; the Boolean reply works like the other Boolean operations,
    ''' False when no value is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_SF_283_currently_active", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_SF_283_currently_active(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_update_SF_283_currently_active", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_update_SF_283_currently_active(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same three-element array as the blocking form is passed to BeginInvoke.
        Return Me.BeginInvoke("fensavo_update_SF_283_currently_active", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_SF_283_currently_active(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_update_SF_283_currently_activeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_SF_283_currently_activeAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_update_SF_283_currently_activeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_update_SF_283_currently_activeOperationCompleted Is Nothing) Then
            ' The delegate for this operation is stored in its own field, so completions are
            ' routed only to this operation's event.
            Me.fensavo_update_SF_283_currently_activeOperationCompleted = AddressOf Me.Onfensavo_update_SF_283_currently_activeOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_SF_283_currently_active", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_SF_283_currently_activeOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_update_SF_283_currently_activeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_SF_283_currently_activeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_SF_283_currently_activeCompleted(Me, New fensavo_update_SF_283_currently_activeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' All seven parameters are String, so the compiler cannot catch swapped arguments:
    ''' strStart_machine before strTo_machine and strStart_date before strEnd_date must stay in
    ''' declaration order, because array position decides which element each value fills.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_historical_history_per_day_interval", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_historical_history_per_day_interval(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strTo_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal signature As String) As String
        ' The seven-element array follows the signature exactly, with signature last; a changed
        ' order would put values into the wrong elements without any error.
        Dim results() As Object = Me.Invoke("fensavo_update_historical_history_per_day_interval", New Object() {company_id, company_key, strStart_machine, strTo_machine, strStart_date, strEnd_date, signature})
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_update_historical_history_per_day_interval(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strTo_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal signature As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same seven values in the same order; only callback and
        ' asyncState are added, and neither is sent.
        Return Me.BeginInvoke("fensavo_update_historical_history_per_day_interval", New Object() {company_id, company_key, strStart_machine, strTo_machine, strStart_date, strEnd_date, signature}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_historical_history_per_day_interval(ByVal asyncResult As System.IAsyncResult) As String
        ' The reply is a String read from element 0; any failure of the call is rethrown by
        ' EndInvoke before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_update_historical_history_per_day_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strTo_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal signature As String)
        ' Forwards with Nothing for userState, in the same shape as the other convenience Async
        ' overloads in this class.
        Me.fensavo_update_historical_history_per_day_intervalAsync(company_id, company_key, strStart_machine, strTo_machine, strStart_date, strEnd_date, signature, Nothing)
    End Sub

End Class
