' Exposes remote SOAP operations as methods of a client proxy built on SoapHttpClientProtocol,
' each reachable in up to four styles: a blocking function, a Begin/End pair for the IAsyncResult
' pattern, and Async overloads that report back through a Completed event. Every style hands the
' base class the operation name as a string, plus an Object array holding the arguments in
' declared order. Each style reads the reply as an Object array whose element 0 holds the return
' value. The event style relies on one completion delegate per operation, created on first use and
' then reused, which routes the base class's notice into a private handler that raises the public
' event.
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
        ''' The attribute binds this method to a document/literal, wrapped SOAP call. The request
        ''' and reply elements are named after the operation and qualified by the given namespace,
        ''' and the action string is sent as the SOAPAction header, so it must match what the server
        ''' expects for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_get_planned_work_order_details_3_0", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_work_order_details_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' stay identical to the method name. The nine values are matched to parameters by
            ' position, so reordering the array without reordering the parameters would send
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_work_order_details_3_0", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no})
            ' Element 0 of the reply array is the operation's return value. A SOAP fault from the
            ' server is raised as an exception by Invoke before this cast runs, and a reply
            ' carrying no value casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The returned IAsyncResult
        ''' must later go to Endfensavo_get_planned_work_order_details_3_0. The callback, if one is
        ''' given, runs when the reply arrives, and asyncState is available there as AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_planned_work_order_details_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built exactly as in the blocking form, so both styles send the
            ' same request body.
            Return Me.BeginInvoke("fensavo_get_planned_work_order_details_3_0", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by Beginfensavo_get_planned_work_order_details_3_0, blocking the
        ''' caller until the reply has arrived if it has not yet.
        ''' </summary>
        Public Function Endfensavo_get_planned_work_order_details_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any failure of the background request, so errors surface here and
            ' not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Event-style start with no caller state: it forwards Nothing as userState, so handlers
        ''' cannot tell overlapping calls of this operation apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_work_order_details_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String)
            Me.fensavo_get_planned_work_order_details_3_0Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is not returned here but delivered later through
        ''' fensavo_get_planned_work_order_details_3_0Completed. userState comes back unchanged in
        ''' the event args, so a handler can match each reply to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_work_order_details_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The completion delegate is created only on the first call and then reused, so all
            ' event-style calls of this operation share one callback into the private handler.
            If (Me.fensavo_get_planned_work_order_details_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_work_order_details_3_0OperationCompleted = AddressOf Me.Onfensavo_get_planned_work_order_details_3_0OperationCompleted
            End If
            ' InvokeAsync queues the request and returns immediately. When the reply or an error
            ' arrives, the base class calls the delegate with an InvokeCompletedEventArgs, posted
            ' through the synchronization context that was current when this call was made.
            Me.InvokeAsync("fensavo_get_planned_work_order_details_3_0", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no}, Me.fensavo_get_planned_work_order_details_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion notice from the base class to the typed public event for
        ''' this operation.
        ''' </summary>
        Private Sub Onfensavo_get_planned_work_order_details_3_0OperationCompleted(ByVal arg As Object)
            ' The test reads the event's backing field, so when no handler is attached the
            ' outcome, including any error, is dropped unseen.
            If (Not (Me.fensavo_get_planned_work_order_details_3_0CompletedEvent) Is Nothing) Then
                ' The cast holds because the base class passes InvokeCompletedEventArgs to
                ' delegates given to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on as the raw Object array, and Error and Cancelled are
                ' forwarded as received. A handler should check Error and Cancelled before using
                ' any result.
                RaiseEvent fensavo_get_planned_work_order_details_3_0Completed(Me, New fensavo_get_planned_work_order_details_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding style as the 3_0 operation. Only the operation name and action differ, so
        ''' the server alone decides how the two replies differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_get_planned_work_order_details_3_1", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_work_order_details_3_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String) As System.Data.DataSet
            ' The name string must match this method's name for Invoke to find its metadata. The
            ' nine arguments keep the same order as in the 3_0 form.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_work_order_details_3_1", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no})
            ' The reply's first element is cast to DataSet. A fault raises an exception from
            ' Invoke instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. The IAsyncResult must be passed to
        ''' Endfensavo_get_planned_work_order_details_3_1, not to the 3_0 End method, because each
        ''' End casts the reply for its own operation.
        ''' </summary>
        Public Function Beginfensavo_get_planned_work_order_details_3_1(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_work_order_details_3_1", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by the matching Begin has finished, then rethrows its
        ''' error or returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_planned_work_order_details_3_1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState, leaving handlers no per-call state to tell replies apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_work_order_details_3_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String)
            Me.fensavo_get_planned_work_order_details_3_1Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start for the 3_1 operation. The result arrives through
        ''' fensavo_get_planned_work_order_details_3_1Completed.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_work_order_details_3_1Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused by later calls.
            If (Me.fensavo_get_planned_work_order_details_3_1OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_work_order_details_3_1OperationCompleted = AddressOf Me.Onfensavo_get_planned_work_order_details_3_1OperationCompleted
            End If
            ' Returns at once. Completion runs the handler through the context captured at this
            ' call.
            Me.InvokeAsync("fensavo_get_planned_work_order_details_3_1", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, strCard_no}, Me.fensavo_get_planned_work_order_details_3_1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion notice into the 3_1 Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_planned_work_order_details_3_1OperationCompleted(ByVal arg As Object)
            ' With no subscriber nothing is raised, so the result and any error are discarded.
            If (Not (Me.fensavo_get_planned_work_order_details_3_1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged to the typed
                ' args.
                RaiseEvent fensavo_get_planned_work_order_details_3_1Completed(Me, New fensavo_get_planned_work_order_details_3_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument operation whose reply is a single string rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_get_machine_id_from_erp_resource", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_id_from_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String) As String
            ' The array carries company_id, company_key and erp_resource in that order. Invoke
            ' serializes them positionally against this method's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_id_from_erp_resource", New Object() {company_id, company_key, erp_resource})
            ' The cast to String yields Nothing when the reply holds no value. A fault is raised
            ' as an exception before this line.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begins the lookup without blocking. Pair the result with
        ''' Endfensavo_get_machine_id_from_erp_resource.
        ''' </summary>
        Public Function Beginfensavo_get_machine_id_from_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_id_from_erp_resource", New Object() {company_id, company_key, erp_resource}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching Begin call to finish, rethrowing its failure, and returns the
        ''' string reply.
        ''' </summary>
        Public Function Endfensavo_get_machine_id_from_erp_resource(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String)
            Me.fensavo_get_machine_id_from_erp_resourceAsync(company_id, company_key, erp_resource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The string result arrives through
        ''' fensavo_get_machine_id_from_erp_resourceCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate on first use only.
            If (Me.fensavo_get_machine_id_from_erp_resourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_id_from_erp_resourceOperationCompleted = AddressOf Me.Onfensavo_get_machine_id_from_erp_resourceOperationCompleted
            End If
            ' Queues the request. Completion is posted back through the captured synchronization
            ' context.
            Me.InvokeAsync("fensavo_get_machine_id_from_erp_resource", New Object() {company_id, company_key, erp_resource}, Me.fensavo_get_machine_id_from_erp_resourceOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_id_from_erp_resourceOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody has subscribed.
            If (Not (Me.fensavo_get_machine_id_from_erp_resourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the operation's typed event args.
                RaiseEvent fensavo_get_machine_id_from_erp_resourceCompleted(Me, New fensavo_get_machine_id_from_erp_resourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the erp_resource lookup, but the third value is sent under the element
        ''' name description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_get_machine_id_from_description", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_id_from_description(ByVal company_id As String, ByVal company_key As String, ByVal description As String) As String
            ' The third array slot is serialized as description because of its position among this
            ' method's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_id_from_description", New Object() {company_id, company_key, description})
            ' The reply's first element is returned as a string, or Nothing if it carried no
            ' value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Its IAsyncResult belongs to
        ''' Endfensavo_get_machine_id_from_description.
        ''' </summary>
        Public Function Beginfensavo_get_machine_id_from_description(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_id_from_description", New Object() {company_id, company_key, description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until done, rethrows any failure, then casts the reply to String.
        ''' </summary>
        Public Function Endfensavo_get_machine_id_from_description(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String)
            Me.fensavo_get_machine_id_from_descriptionAsync(company_id, company_key, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The result is delivered through
        ''' fensavo_get_machine_id_from_descriptionCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_id_from_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal userState As Object)
            ' The delegate is created only once and reused across calls.
            If (Me.fensavo_get_machine_id_from_descriptionOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_id_from_descriptionOperationCompleted = AddressOf Me.Onfensavo_get_machine_id_from_descriptionOperationCompleted
            End If
            ' Returns immediately while the request runs in the background.
            Me.InvokeAsync("fensavo_get_machine_id_from_description", New Object() {company_id, company_key, description}, Me.fensavo_get_machine_id_from_descriptionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_id_from_descriptionOperationCompleted(ByVal arg As Object)
            ' No event is raised, and nothing is reported, when no handler is attached.
            If (Not (Me.fensavo_get_machine_id_from_descriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState as received.
                RaiseEvent fensavo_get_machine_id_from_descriptionCompleted(Me, New fensavo_get_machine_id_from_descriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes company_id, company_key and machine_id and returns the server's reply as a string.
        ''' Any effect on the server depends only on that request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_reset_object_status_at_workorder_start", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reset_object_status_at_workorder_start(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Invoke sends the three values in array order and blocks until the server replies or
            ' faults.
            Dim results() As Object = Me.Invoke("fensavo_reset_object_status_at_workorder_start", New Object() {company_id, company_key, machine_id})
            ' The server's answer is returned as raw text. This method does not interpret it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_reset_object_status_at_workorder_start.
        ''' </summary>
        Public Function Beginfensavo_reset_object_status_at_workorder_start(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_reset_object_status_at_workorder_start", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion and rethrows a failed request as an exception here.
        ''' </summary>
        Public Function Endfensavo_reset_object_status_at_workorder_start(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState to the overload that accepts it.
        ''' </summary>
        Public Overloads Sub fensavo_reset_object_status_at_workorder_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_reset_object_status_at_workorder_startAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The reply arrives through
        ''' fensavo_reset_object_status_at_workorder_startCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_reset_object_status_at_workorder_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is built on the first event-style call and then kept.
            If (Me.fensavo_reset_object_status_at_workorder_startOperationCompleted Is Nothing) Then
                Me.fensavo_reset_object_status_at_workorder_startOperationCompleted = AddressOf Me.Onfensavo_reset_object_status_at_workorder_startOperationCompleted
            End If
            ' Queues the request and returns without waiting.
            Me.InvokeAsync("fensavo_reset_object_status_at_workorder_start", New Object() {company_id, company_key, machine_id}, Me.fensavo_reset_object_status_at_workorder_startOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_reset_object_status_at_workorder_startOperationCompleted(ByVal arg As Object)
            ' Raises nothing when there are no subscribers, so the outcome goes unseen.
            If (Not (Me.fensavo_reset_object_status_at_workorder_startCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the completion data into the typed args for this operation.
                RaiseEvent fensavo_reset_object_status_at_workorder_startCompleted(Me, New fensavo_reset_object_status_at_workorder_startCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest signature here: six strings followed by four Double quantities, returning a
        ''' string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_add_batch_info", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_batch_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_original_qty As Double, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal scrap_qty As Double) As String
            ' The four Double values are boxed into the Object array and serialized after the six
            ' strings, so all ten must stay in parameter order. For example, swapping
            ' batch_current_qty and scrap_qty in the array would send each quantity under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("fensavo_add_batch_info", New Object() {company_id, company_key, machine_id, employee, batch_no, batch_unit_id, batch_original_qty, batch_current_qty, batch_original_scrap_qty, scrap_qty})
            ' The reply string is returned as received, or Nothing if it carried no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same ten values. Pass its IAsyncResult to
        ''' Endfensavo_add_batch_info.
        ''' </summary>
        Public Function Beginfensavo_add_batch_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_original_qty As Double, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal scrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_add_batch_info", New Object() {company_id, company_key, machine_id, employee, batch_no, batch_unit_id, batch_original_qty, batch_current_qty, batch_original_scrap_qty, scrap_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching call finishes, rethrowing any failure.
        ''' </summary>
        Public Function Endfensavo_add_batch_info(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all ten values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_add_batch_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_original_qty As Double, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal scrap_qty As Double)
            Me.fensavo_add_batch_infoAsync(company_id, company_key, machine_id, employee, batch_no, batch_unit_id, batch_original_qty, batch_current_qty, batch_original_scrap_qty, scrap_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The reply is delivered through fensavo_add_batch_infoCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_add_batch_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee As String, ByVal batch_no As String, ByVal batch_unit_id As String, ByVal batch_original_qty As Double, ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double, ByVal scrap_qty As Double, ByVal userState As Object)
            ' Creates the shared completion delegate once and reuses it for later calls.
            If (Me.fensavo_add_batch_infoOperationCompleted Is Nothing) Then
                Me.fensavo_add_batch_infoOperationCompleted = AddressOf Me.Onfensavo_add_batch_infoOperationCompleted
            End If
            ' Queues the ten-value request and returns immediately.
            Me.InvokeAsync("fensavo_add_batch_info", New Object() {company_id, company_key, machine_id, employee, batch_no, batch_unit_id, batch_original_qty, batch_current_qty, batch_original_scrap_qty, scrap_qty}, Me.fensavo_add_batch_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_add_batch_infoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is discarded.
            If (Not (Me.fensavo_add_batch_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged to the typed event args.
                RaiseEvent fensavo_add_batch_infoCompleted(Me, New fensavo_add_batch_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument lookup keyed by employee_id that returns a DataSet instead of a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_get_employee_info_Monitor", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_info_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String) As System.Data.DataSet
            ' Sends company_id, company_key and employee_id in that order and blocks for the
            ' reply.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_info_Monitor", New Object() {company_id, company_key, employee_id})
            ' The reply's first element is cast to DataSet. A server fault surfaces as an
            ' exception from Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. It must be completed with Endfensavo_get_employee_info_Monitor.
        ''' </summary>
        Public Function Beginfensavo_get_employee_info_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_employee_info_Monitor", New Object() {company_id, company_key, employee_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply, rethrows any failure, and returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_employee_info_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_employee_info_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String)
            Me.fensavo_get_employee_info_MonitorAsync(company_id, company_key, employee_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The DataSet arrives through
        ''' fensavo_get_employee_info_MonitorCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_employee_info_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal userState As Object)
            ' The completion delegate is made on first use and then reused.
            If (Me.fensavo_get_employee_info_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_employee_info_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_employee_info_MonitorOperationCompleted
            End If
            ' Returns at once. Completion is posted through the captured context.
            Me.InvokeAsync("fensavo_get_employee_info_Monitor", New Object() {company_id, company_key, employee_id}, Me.fensavo_get_employee_info_MonitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_employee_info_MonitorOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_get_employee_info_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState to the typed args.
                RaiseEvent fensavo_get_employee_info_MonitorCompleted(Me, New fensavo_get_employee_info_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five-argument form: besides employee_id and machine_id it also sends a name value, and
        ''' it returns the server's reply text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_sign_in_employee_at_machine", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_sign_in_employee_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal name As String) As String
            ' The five values are serialized in array order, so name must remain last to match its
            ' parameter.
            Dim results() As Object = Me.Invoke("fensavo_sign_in_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id, name})
            ' The reply text is returned without interpretation.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Complete it with Endfensavo_sign_in_employee_at_machine.
        ''' </summary>
        Public Function Beginfensavo_sign_in_employee_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_sign_in_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id, name}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until done, rethrows any failure, and returns the reply text.
        ''' </summary>
        Public Function Endfensavo_sign_in_employee_at_machine(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the five values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_sign_in_employee_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal name As String)
            Me.fensavo_sign_in_employee_at_machineAsync(company_id, company_key, employee_id, machine_id, name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The reply arrives through
        ''' fensavo_sign_in_employee_at_machineCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_sign_in_employee_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal name As String, ByVal userState As Object)
            ' The delegate is created once per proxy and shared by later calls.
            If (Me.fensavo_sign_in_employee_at_machineOperationCompleted Is Nothing) Then
                Me.fensavo_sign_in_employee_at_machineOperationCompleted = AddressOf Me.Onfensavo_sign_in_employee_at_machineOperationCompleted
            End If
            ' Queues the request and returns without waiting.
            Me.InvokeAsync("fensavo_sign_in_employee_at_machine", New Object() {company_id, company_key, employee_id, machine_id, name}, Me.fensavo_sign_in_employee_at_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_sign_in_employee_at_machineOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_sign_in_employee_at_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw completion data to the typed args.
                RaiseEvent fensavo_sign_in_employee_at_machineCompleted(Me, New fensavo_sign_in_employee_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four-argument form without the name value. Its distinct operation name selects a
        ''' separate server operation from the five-argument form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_sign_in_employee_at_machine_16_1_56", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_sign_in_employee_at_machine_16_1_56(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String) As String
            ' The operation name string must match this method's own name, including the suffix,
            ' for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("fensavo_sign_in_employee_at_machine_16_1_56", New Object() {company_id, company_key, employee_id, machine_id})
            ' Returns the reply text as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Pair it with Endfensavo_sign_in_employee_at_machine_16_1_56.
        ''' </summary>
        Public Function Beginfensavo_sign_in_employee_at_machine_16_1_56(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_sign_in_employee_at_machine_16_1_56", New Object() {company_id, company_key, employee_id, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching call and rethrows any failure before casting.
        ''' </summary>
        Public Function Endfensavo_sign_in_employee_at_machine_16_1_56(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_56Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String)
            Me.fensavo_sign_in_employee_at_machine_16_1_56Async(company_id, company_key, employee_id, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start. The reply arrives through
        ''' fensavo_sign_in_employee_at_machine_16_1_56Completed.
        ''' </summary>
        Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_56Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.fensavo_sign_in_employee_at_machine_16_1_56OperationCompleted Is Nothing) Then
                Me.fensavo_sign_in_employee_at_machine_16_1_56OperationCompleted = AddressOf Me.Onfensavo_sign_in_employee_at_machine_16_1_56OperationCompleted
            End If
            ' Queues the four-value request and returns immediately.
            Me.InvokeAsync("fensavo_sign_in_employee_at_machine_16_1_56", New Object() {company_id, company_key, employee_id, machine_id}, Me.fensavo_sign_in_employee_at_machine_16_1_56OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_sign_in_employee_at_machine_16_1_56OperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is dropped.
            If (Not (Me.fensavo_sign_in_employee_at_machine_16_1_56CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through to the typed args.
                RaiseEvent fensavo_sign_in_employee_at_machine_16_1_56Completed(Me, New fensavo_sign_in_employee_at_machine_16_1_56CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four arguments as the 16_1_56 form. Only the operation name and action differ, so
        ''' the server alone decides how the two behave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-vendor.example/ws/Service1/fensavo_sign_in_employee_at_machine_16_1_57", RequestNamespace:="http://www.mes-vendor.example/ws/Service1", ResponseNamespace:="http://www.mes-vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_sign_in_employee_at_machine_16_1_57(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String) As String
            ' Sends company_id, company_key, employee_id and machine_id in that order under this
            ' operation's own name.
            Dim results() As Object = Me.Invoke("fensavo_sign_in_employee_at_machine_16_1_57", New Object() {company_id, company_key, employee_id, machine_id})
            ' Returns the first reply element as a string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. Its IAsyncResult and callback behave as in the other Begin methods.
        ''' </summary>
        Public Function Beginfensavo_sign_in_employee_at_machine_16_1_57(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_sign_in_employee_at_machine_16_1_57", New Object() {company_id, company_key, employee_id, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with Beginfensavo_sign_in_employee_at_machine_16_1_57. The return is
        ''' the raw reply text, as with the other sign-in forms.
        ''' </summary>
        Public Function Endfensavo_sign_in_employee_at_machine_16_1_57(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the reply is in and rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the reply text, or Nothing if the reply carried no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Event-style start without caller state, so handlers cannot use UserState to separate
        ''' overlapping calls.
        ''' </summary>
        Public Overloads Sub fensavo_sign_in_employee_at_machine_16_1_57Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String)
            ' Delegates to the overload that takes userState, passing Nothing.
            Me.fensavo_sign_in_employee_at_machine_16_1_57Async(company_id, company_key, employee_id, machine_id, Nothing)
        End Sub
        
    End Class
    
End Namespace
