' Typed client calls for a set of remote SOAP operations: material reporting in three argument
' layouts, cancelling materials and a certificate, printing documents, parsing a card number, and
' reading report settings and symbol types, all sent through the inherited SOAP client plumbing.
' Each operation has the same shape. A blocking method calls Invoke and casts the first result. A
' Begin/End pair serves the IAsyncResult pattern. Two Async overloads start an event-based call
' whose completion passes through a private handler that raises a typed Completed event. Every
' call except the card-number parser sends company_id and company_key first.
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
    ''' Completion handler for the event-based material-list call. The client base hands it the
    ''' InvokeCompletedEventArgs built when the call ends, and it copies that object's results,
    ''' error, cancel flag and user state unchanged into the typed event args.
    ''' </summary>
    Private Sub Onfensavo_get_SF166_material_listOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is tested first so that no event args object is built
        ' when nobody has subscribed. RaiseEvent by itself would also do nothing when the field is
        ' Nothing.
        If (Not (Me.fensavo_get_SF166_material_listCompletedEvent) Is Nothing) Then
            ' The cast assumes that only the base InvokeAsync machinery calls this handler. Any
            ' other argument type would throw InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_SF166_material_listCompleted(Me, New fensavo_get_SF166_material_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped binding: the eleven arguments are serialized as child elements of
    ''' one wrapper element named after the operation, in the request namespace, and the SOAPAction
    ''' header carries the action string given here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_perform_SF166_material_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_SF166_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strCard_no As String, ByVal strBatch As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWork_order_no As String, ByVal strOp_number As String) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata by the name string, so the string must equal
        ' the method name exactly. The object array is matched to the parameters by position, so
        ' reordering the array without reordering the signature would misplace values or fail to
        ' serialize them. The call blocks until the response arrives and throws a SoapException on
        ' a server fault.
        Dim results() As Object = Me.Invoke("fensavo_perform_SF166_material_reporting", New Object() {company_id, company_key, p_order, dblQty, strCard_no, strBatch, strMachine_id, strErp_reporting_resource, strPart_no, strWork_order_no, strOp_number})
        ' With no ByRef parameters the result array holds only the return value, at index 0. If
        ' the response carries no result element, the cast yields Nothing rather than an empty
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the response arrives, and
    ''' asyncState comes back to it through IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_perform_SF166_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strCard_no As String, ByVal strBatch As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWork_order_no As String, ByVal strOp_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_perform_SF166_material_reporting", New Object() {company_id, company_key, p_order, dblQty, strCard_no, strBatch, strMachine_id, strErp_reporting_resource, strPart_no, strWork_order_no, strOp_number}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call. It blocks if the call has not
    ''' finished yet, and it rethrows any fault or transport error that occurred during the call.
    ''' </summary>
    Public Function Endfensavo_perform_SF166_material_reporting(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so completions started this way cannot be told apart from other
    ''' stateless calls by their UserState.
    ''' </summary>
    Public Overloads Sub fensavo_perform_SF166_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strCard_no As String, ByVal strBatch As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWork_order_no As String, ByVal strOp_number As String)
        Me.fensavo_perform_SF166_material_reportingAsync(company_id, company_key, p_order, dblQty, strCard_no, strBatch, strMachine_id, strErp_reporting_resource, strPart_no, strWork_order_no, strOp_number, Nothing)
    End Sub

    Public Overloads Sub fensavo_perform_SF166_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strCard_no As String, ByVal strBatch As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWork_order_no As String, ByVal strOp_number As String, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in the field. Every later
        ' call on this instance reuses that one delegate instead of allocating a new one.
        If (Me.fensavo_perform_SF166_material_reportingOperationCompleted Is Nothing) Then
            Me.fensavo_perform_SF166_material_reportingOperationCompleted = AddressOf Me.Onfensavo_perform_SF166_material_reportingOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the base class posts the private
        ' handler through the synchronization context captured at this call, so a call started on
        ' a UI thread raises its Completed event back on that thread. userState travels to the
        ' event args, and it is also the value CancelAsync matches when cancelling this call.
        Me.InvokeAsync("fensavo_perform_SF166_material_reporting", New Object() {company_id, company_key, p_order, dblQty, strCard_no, strBatch, strMachine_id, strErp_reporting_resource, strPart_no, strWork_order_no, strOp_number}, Me.fensavo_perform_SF166_material_reportingOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once per InvokeAsync call for this operation. On this event-based path a fault or a
    ''' cancellation reaches subscribers through the Error and Cancelled values passed below, not as
    ''' an exception thrown to the caller.
    ''' </summary>
    Private Sub Onfensavo_perform_SF166_material_reportingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_perform_SF166_material_reportingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_perform_SF166_material_reportingCompleted(Me, New fensavo_perform_SF166_material_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action string is split over two lines with &amp; _. The compiler joins the pieces into
    ''' one constant, so both halves must stay together for the SOAPAction to match the server
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_perform_SF166_material_reporting_16_1_2" & _
        "4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_SF166_material_reporting_16_1_24(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String) As System.Data.DataSet
        ' This variant sends eight values. It drops the card, machine, work order and operation
        ' number of the eleven-argument call and adds a warehouse location after the part number.
        ' For example, order 1001 with quantity 2.5 goes out as index 2 = 1001 (Integer) and index
        ' 3 = 2.5 (Double), each serialized under its own parameter's element.
        Dim results() As Object = Me.Invoke("fensavo_perform_SF166_material_reporting_16_1_24", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location})
        ' The response is read the same way as in the eleven-argument call: index 0 is cast to
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Uses the same name string and argument order as the blocking variant above, so both request
    ''' shapes stay identical. Keep them in step when either one changes.
    ''' </summary>
    Public Function Beginfensavo_perform_SF166_material_reporting_16_1_24(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_perform_SF166_material_reporting_16_1_24", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with the Begin method directly above. An IAsyncResult from a different
    ''' operation's Begin would be decoded against the wrong response shape.
    ''' </summary>
    Public Function Endfensavo_perform_SF166_material_reporting_16_1_24(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with no user state.
    ''' </summary>
    Public Overloads Sub fensavo_perform_SF166_material_reporting_16_1_24Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String)
        Me.fensavo_perform_SF166_material_reporting_16_1_24Async(company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location, Nothing)
    End Sub

    Public Overloads Sub fensavo_perform_SF166_material_reporting_16_1_24Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal userState As Object)
        ' Lazy creation of this variant's own completion delegate. Each operation keeps a separate
        ' field, so completions of different operations never share a handler.
        If (Me.fensavo_perform_SF166_material_reporting_16_1_24OperationCompleted Is Nothing) Then
            Me.fensavo_perform_SF166_material_reporting_16_1_24OperationCompleted = AddressOf Me.Onfensavo_perform_SF166_material_reporting_16_1_24OperationCompleted
        End If
        ' The object array here must match, position for position, the one built by the blocking
        ' and Begin methods of this variant.
        Me.InvokeAsync("fensavo_perform_SF166_material_reporting_16_1_24", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location}, Me.fensavo_perform_SF166_material_reporting_16_1_24OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises only this variant's Completed event. Subscribers to the other reporting variants are
    ''' not notified when this one finishes.
    ''' </summary>
    Private Sub Onfensavo_perform_SF166_material_reporting_16_1_24OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_perform_SF166_material_reporting_16_1_24CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_perform_SF166_material_reporting_16_1_24Completed(Me, New fensavo_perform_SF166_material_reporting_16_1_24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding settings as the other reporting calls. Only the action string and the wrapper
    ''' element name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_perform_SF166_material_reporting_16_1_12" & _
        "6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_SF166_material_reporting_16_1_126(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal strMat_card_no As String) As System.Data.DataSet
        ' Same layout as the eight-argument variant, with strMat_card_no appended as a ninth
        ' value. Because it is appended last, the first eight positions match that variant
        ' exactly.
        Dim results() As Object = Me.Invoke("fensavo_perform_SF166_material_reporting_16_1_126", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location, strMat_card_no})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_perform_SF166_material_reporting_16_1_126(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal strMat_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array is rebuilt here rather than shared with the blocking call, so an edit
        ' to one array must be copied to the other.
        Return Me.BeginInvoke("fensavo_perform_SF166_material_reporting_16_1_126", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location, strMat_card_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_perform_SF166_material_reporting_16_1_126(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Casts the single result to DataSet, exactly as the synchronous variant does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_perform_SF166_material_reporting_16_1_126Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal strMat_card_no As String)
        ' Stateless convenience form. It is identical to the overload below with userState =
        ' Nothing.
        Me.fensavo_perform_SF166_material_reporting_16_1_126Async(company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location, strMat_card_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_perform_SF166_material_reporting_16_1_126Async(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal dblQty As Double, ByVal strBatch As String, ByVal strErp_reporting_resource As String, ByVal strPart_no As String, ByVal strWarehouse_location As String, ByVal strMat_card_no As String, ByVal userState As Object)
        ' Same caching rule as the other operations: the delegate is assigned only while the field
        ' is still Nothing.
        If (Me.fensavo_perform_SF166_material_reporting_16_1_126OperationCompleted Is Nothing) Then
            Me.fensavo_perform_SF166_material_reporting_16_1_126OperationCompleted = AddressOf Me.Onfensavo_perform_SF166_material_reporting_16_1_126OperationCompleted
        End If
        ' Passes nine arguments, then the cached delegate and the caller's state. Arguments after
        ' position eight in the signature are not part of the request.
        Me.InvokeAsync("fensavo_perform_SF166_material_reporting_16_1_126", New Object() {company_id, company_key, p_order, dblQty, strBatch, strErp_reporting_resource, strPart_no, strWarehouse_location, strMat_card_no}, Me.fensavo_perform_SF166_material_reporting_16_1_126OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_perform_SF166_material_reporting_16_1_126OperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached to this variant's Completed event.
        If (Not (Me.fensavo_perform_SF166_material_reporting_16_1_126CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_perform_SF166_material_reporting_16_1_126Completed(Me, New fensavo_perform_SF166_material_reporting_16_1_126CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Operation that identifies its target by an integer record number alone and returns a Boolean
    ''' instead of a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_cancel_fenbenix_certificate", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_cancel_fenbenix_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' record_no is boxed as an Integer in the argument array and goes out as the third wrapped
        ' element, after the two credential values.
        Dim results() As Object = Me.Invoke("fensavo_cancel_fenbenix_certificate", New Object() {company_id, company_key, record_no})
        ' CType unboxes the returned Boolean. If results(0) were Nothing, VB's CType would give
        ' False, so a missing result reads the same as a False reply.
        Return CType(results(0),Boolean)
    End Function

    Public Function Beginfensavo_cancel_fenbenix_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value request as the blocking call, started without waiting for the reply.
        Return Me.BeginInvoke("fensavo_cancel_fenbenix_certificate", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_cancel_fenbenix_certificate(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean conversion as the blocking form. Any fault is rethrown here rather than at
        ' Begin.
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_cancel_fenbenix_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' No-state overload for the certificate-cancel call.
        Me.fensavo_cancel_fenbenix_certificateAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_cancel_fenbenix_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Delegate cached per instance on the first asynchronous cancel request.
        If (Me.fensavo_cancel_fenbenix_certificateOperationCompleted Is Nothing) Then
            Me.fensavo_cancel_fenbenix_certificateOperationCompleted = AddressOf Me.Onfensavo_cancel_fenbenix_certificateOperationCompleted
        End If
        ' Each call may pass its own userState, so several cancels in flight on one instance can
        ' be told apart in the Completed handler.
        Me.InvokeAsync("fensavo_cancel_fenbenix_certificate", New Object() {company_id, company_key, record_no}, Me.fensavo_cancel_fenbenix_certificateOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_cancel_fenbenix_certificateOperationCompleted(ByVal arg As Object)
        ' Guard against building event args when the certificate-cancel event has no subscribers.
        If (Not (Me.fensavo_cancel_fenbenix_certificateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_cancel_fenbenix_certificateCompleted(Me, New fensavo_cancel_fenbenix_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Cancel-all operation keyed only by the order number, with no per-material arguments, and a
    ''' DataSet reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_perform_SF166_cancel_all_materials", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_SF166_cancel_all_materials(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As System.Data.DataSet
        ' Sends just the credentials and p_order. Which materials are affected is decided by the
        ' server from the order value alone.
        Dim results() As Object = Me.Invoke("fensavo_perform_SF166_cancel_all_materials", New Object() {company_id, company_key, p_order})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_perform_SF166_cancel_all_materials(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the cancel-all request with the same three values.
        Return Me.BeginInvoke("fensavo_perform_SF166_cancel_all_materials", New Object() {company_id, company_key, p_order}, callback, asyncState)
    End Function

    Public Function Endfensavo_perform_SF166_cancel_all_materials(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns whatever DataSet the server sent, or Nothing if the result element was absent.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_perform_SF166_cancel_all_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer)
        ' Forwards with userState = Nothing.
        Me.fensavo_perform_SF166_cancel_all_materialsAsync(company_id, company_key, p_order, Nothing)
    End Sub

    Public Overloads Sub fensavo_perform_SF166_cancel_all_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal userState As Object)
        ' First asynchronous cancel-all call on this instance creates the delegate, and later
        ' calls reuse it.
        If (Me.fensavo_perform_SF166_cancel_all_materialsOperationCompleted Is Nothing) Then
            Me.fensavo_perform_SF166_cancel_all_materialsOperationCompleted = AddressOf Me.Onfensavo_perform_SF166_cancel_all_materialsOperationCompleted
        End If
        ' Completion is routed to the cancel-all handler below through the cached delegate.
        Me.InvokeAsync("fensavo_perform_SF166_cancel_all_materials", New Object() {company_id, company_key, p_order}, Me.fensavo_perform_SF166_cancel_all_materialsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_perform_SF166_cancel_all_materialsOperationCompleted(ByVal arg As Object)
        ' Same subscriber check as the other handlers, applied to the cancel-all event.
        If (Not (Me.fensavo_perform_SF166_cancel_all_materialsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_perform_SF166_cancel_all_materialsCompleted(Me, New fensavo_perform_SF166_cancel_all_materialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Print operation returning a String rather than a DataSet. It takes a started card number and
    ''' a printer name as its two string arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_print_SF169_documents", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_print_SF169_documents(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal strPrinter As String) As String
        ' Argument order is credentials, card number, then printer. Swapping the two strings would
        ' still serialize, because both are String, but each value would arrive under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("fensavo_print_SF169_documents", New Object() {company_id, company_key, strStarted_card_no, strPrinter})
        ' The reply is cast straight to String. There is no parsing here, so any status meaning in
        ' it is left to the caller.
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_print_SF169_documents(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal strPrinter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking print request with the same four values.
        Return Me.BeginInvoke("fensavo_print_SF169_documents", New Object() {company_id, company_key, strStarted_card_no, strPrinter}, callback, asyncState)
    End Function

    Public Function Endfensavo_print_SF169_documents(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The String result is returned unchanged after EndInvoke completes or rethrows.
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_print_SF169_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal strPrinter As String)
        ' Print call with no user state attached.
        Me.fensavo_print_SF169_documentsAsync(company_id, company_key, strStarted_card_no, strPrinter, Nothing)
    End Sub

    Public Overloads Sub fensavo_print_SF169_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStarted_card_no As String, ByVal strPrinter As String, ByVal userState As Object)
        ' Caches the print completion delegate on first use.
        If (Me.fensavo_print_SF169_documentsOperationCompleted Is Nothing) Then
            Me.fensavo_print_SF169_documentsOperationCompleted = AddressOf Me.Onfensavo_print_SF169_documentsOperationCompleted
        End If
        ' Four request values, followed by the cached completion delegate and the state object.
        Me.InvokeAsync("fensavo_print_SF169_documents", New Object() {company_id, company_key, strStarted_card_no, strPrinter}, Me.fensavo_print_SF169_documentsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_print_SF169_documentsOperationCompleted(ByVal arg As Object)
        ' Raises the print Completed event only when a handler is attached.
        If (Not (Me.fensavo_print_SF169_documentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_print_SF169_documentsCompleted(Me, New fensavo_print_SF169_documentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The only operation in this set that sends no company_id or company_key. The single input
    ''' string is the whole request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_card_no_from_string", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function get_card_no_from_string(ByVal strInput_string As String) As String
        ' One-element argument array. Nothing is checked before sending, so a Nothing input is
        ' simply serialized as part of the request.
        Dim results() As Object = Me.Invoke("get_card_no_from_string", New Object() {strInput_string})
        ' Returns the server's extracted value as a String. No local trimming or validation is
        ' done.
        Return CType(results(0),String)
    End Function

    Public Function Beginget_card_no_from_string(ByVal strInput_string As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous form carrying the single input string.
        Return Me.BeginInvoke("get_card_no_from_string", New Object() {strInput_string}, callback, asyncState)
    End Function

    Public Function Endget_card_no_from_string(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same String cast as the blocking form.
        Return CType(results(0),String)
    End Function

    Public Overloads Sub get_card_no_from_stringAsync(ByVal strInput_string As String)
        ' Single-argument overload that supplies no user state.
        Me.get_card_no_from_stringAsync(strInput_string, Nothing)
    End Sub

    Public Overloads Sub get_card_no_from_stringAsync(ByVal strInput_string As String, ByVal userState As Object)
        ' Lazily assigns the card-number completion delegate.
        If (Me.get_card_no_from_stringOperationCompleted Is Nothing) Then
            Me.get_card_no_from_stringOperationCompleted = AddressOf Me.Onget_card_no_from_stringOperationCompleted
        End If
        ' The request array holds only the input string, with no credential values.
        Me.InvokeAsync("get_card_no_from_string", New Object() {strInput_string}, Me.get_card_no_from_stringOperationCompleted, userState)
    End Sub

    Private Sub Onget_card_no_from_stringOperationCompleted(ByVal arg As Object)
        ' The card-number Completed event is raised only for attached handlers.
        If (Not (Me.get_card_no_from_stringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent get_card_no_from_stringCompleted(Me, New get_card_no_from_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Lookup by integer record number that returns a DataSet of report settings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_settings_by_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_report_settings_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Request layout matches the certificate-cancel call: two credential values, then
        ' record_no as an Integer.
        Dim results() As Object = Me.Invoke("fensavo_get_report_settings_by_record_no", New Object() {company_id, company_key, record_no})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_report_settings_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the settings lookup without blocking.
        Return Me.BeginInvoke("fensavo_get_report_settings_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_report_settings_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' DataSet cast of the single result element.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_report_settings_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards to the stateful overload with Nothing.
        Me.fensavo_get_report_settings_by_record_noAsync(company_id, company_key, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_report_settings_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Delegate created once per instance for this operation.
        If (Me.fensavo_get_report_settings_by_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_report_settings_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_report_settings_by_record_noOperationCompleted
        End If
        ' Completion of the settings lookup is posted to the handler below.
        Me.InvokeAsync("fensavo_get_report_settings_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_report_settings_by_record_noOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_report_settings_by_record_noOperationCompleted(ByVal arg As Object)
        ' Event args are built only when the settings Completed event has subscribers.
        If (Not (Me.fensavo_get_report_settings_by_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_report_settings_by_record_noCompleted(Me, New fensavo_get_report_settings_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Lookup parameterized by a language code string. The whole action string is on one line here,
    ''' unlike the split ones above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_attention_symbol_types_16_1_25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_attention_symbol_types_16_1_25(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String) As System.Data.DataSet
        ' strLang_code is sent as given, in third position after the credentials.
        Dim results() As Object = Me.Invoke("fensavo_get_attention_symbol_types_16_1_25", New Object() {company_id, company_key, strLang_code})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_attention_symbol_types_16_1_25(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous lookup with the same three values.
        Return Me.BeginInvoke("fensavo_get_attention_symbol_types_16_1_25", New Object() {company_id, company_key, strLang_code}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_attention_symbol_types_16_1_25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the symbol-type DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_attention_symbol_types_16_1_25Async(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String)
        ' Stateless convenience overload.
        Me.fensavo_get_attention_symbol_types_16_1_25Async(company_id, company_key, strLang_code, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_attention_symbol_types_16_1_25Async(ByVal company_id As String, ByVal company_key As String, ByVal strLang_code As String, ByVal userState As Object)
        ' First asynchronous symbol-type request creates and caches the delegate.
        If (Me.fensavo_get_attention_symbol_types_16_1_25OperationCompleted Is Nothing) Then
            Me.fensavo_get_attention_symbol_types_16_1_25OperationCompleted = AddressOf Me.Onfensavo_get_attention_symbol_types_16_1_25OperationCompleted
        End If
        ' The caller's userState is carried through to the Completed event.
        Me.InvokeAsync("fensavo_get_attention_symbol_types_16_1_25", New Object() {company_id, company_key, strLang_code}, Me.fensavo_get_attention_symbol_types_16_1_25OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_attention_symbol_types_16_1_25OperationCompleted(ByVal arg As Object)
        ' Skips raising when nothing listens to the symbol-type event.
        If (Not (Me.fensavo_get_attention_symbol_types_16_1_25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_attention_symbol_types_16_1_25Completed(Me, New fensavo_get_attention_symbol_types_16_1_25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Operation whose request carries only the two credential values and whose reply is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_perform_SF170", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_SF170(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element argument array. No other input narrows what the server returns.
        Dim results() As Object = Me.Invoke("fensavo_perform_SF170", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_perform_SF170(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the credentials-only call.
        Return Me.BeginInvoke("fensavo_perform_SF170", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_perform_SF170(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-result DataSet cast as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Event-based start with no user state. It forwards the two credentials and Nothing to the
    ''' three-argument overload.
    ''' </summary>
    Public Overloads Sub fensavo_perform_SF170Async(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_perform_SF170Async(company_id, company_key, Nothing)
    End Sub

End Class
