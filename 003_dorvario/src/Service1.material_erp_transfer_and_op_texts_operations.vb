' Client-side SOAP proxy operations on Service1 that pass each call's arguments to an operation on
' a remote web service and hand its return value back to the caller. An operation can have a
' blocking form through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based form through InvokeAsync, whose private handler raises a matching Completed event.
' All forms of one operation share only the operation-name string given to the base class and, for
' the event form, one callback field per operation that is filled on first use. The base class
' finds the blocking method by that name and reads its SOAP attributes and parameter list, so
' those attributes set the action and namespaces for every form. Option Strict Off lets late
' binding and implicit narrowing compile, though each result here is converted with an explicit
' CType.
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
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        Public Overloads Sub fensavo_get_failed_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built only on the first event-style call of this
            ' operation on this proxy instance, then kept in the field. Every later call reuses
            ' the same SendOrPostCallback instead of allocating a new one.
            If (Me.fensavo_get_failed_material_erp_transferOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below. InvokeAsync calls that handler once
                ' the reply, a fault or a cancellation has arrived.
                Me.fensavo_get_failed_material_erp_transferOperationCompleted = AddressOf Me.Onfensavo_get_failed_material_erp_transferOperationCompleted
            End If
            ' The name string must equal the name of the blocking method for this operation,
            ' because the base class looks that method up by name to get its SOAP attributes and
            ' parameter list. The object array is then matched to those parameters by position.
            ' userState comes back untouched in the event args and is the key that CancelAsync
            ' uses, so calls running at the same time should use distinct userState values.
            Me.InvokeAsync("fensavo_get_failed_material_erp_transfer", New Object() {company_id, company_key}, Me.fensavo_get_failed_material_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when InvokeAsync finishes. It runs on the synchronization
        ''' context captured when the call began, so in a Windows Forms or WPF client the handlers
        ''' run on the thread that started the call.
        ''' </summary>
        Private Sub Onfensavo_get_failed_material_erp_transferOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field stays Nothing until a handler is attached. While it
            ' is Nothing, the outcome of the call is dropped and no event args are built.
            If (Not (Me.fensavo_get_failed_material_erp_transferCompletedEvent) Is Nothing) Then
                ' The base class hands its completion data over as Object. The cast recovers the
                ' InvokeCompletedEventArgs that holds the results array, the error, the cancelled
                ' flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged to the
                ' operation-specific event args. When the call failed or was cancelled, Error or
                ' Cancelled is set and Results holds no usable reply, so handlers should check
                ' those two first.
                RaiseEvent fensavo_get_failed_material_erp_transferCompleted(Me, New fensavo_get_failed_material_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_retry_material_erp_transfer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_retry_material_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Invoke blocks the calling thread until the reply arrives or the Timeout inherited
            ' from the base class runs out. A SOAP fault from the server is thrown here as a
            ' SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_retry_material_erp_transfer", New Object() {company_id, company_key, record_no})
            ' The results array holds the return value first, followed only by ByRef or out
            ' values. This operation declares none of those, so results(0) is the single Boolean
            ' outcome.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_retry_material_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once. The callback runs when the call ends, and the returned
            ' IAsyncResult must be passed to Endfensavo_retry_material_erp_transfer to get the
            ' result or the failure.
            Return Me.BeginInvoke("fensavo_retry_material_erp_transfer", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_retry_material_erp_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the request is still running, then rethrows any fault or
            ' transport error captured during it. Failures of a Begin call therefore surface only
            ' at this line, not in Begin itself.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Passes Nothing as userState. Handlers then see Nothing in UserState and cannot tell
            ' two such calls apart by their state.
            Me.fensavo_retry_material_erp_transferAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The Nothing check keeps one delegate per operation for the life of this proxy. The
            ' field belongs to the retry operation alone and is not shared with the other
            ' operations.
            If (Me.fensavo_retry_material_erp_transferOperationCompleted Is Nothing) Then
                Me.fensavo_retry_material_erp_transferOperationCompleted = AddressOf Me.Onfensavo_retry_material_erp_transferOperationCompleted
            End If
            ' Returns before the reply arrives. The Boolean outcome comes only through the retry
            ' Completed event, and a server fault does not propagate out of this Sub but arrives
            ' in the event args' Error.
            Me.InvokeAsync("fensavo_retry_material_erp_transfer", New Object() {company_id, company_key, record_no}, Me.fensavo_retry_material_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped base-class callback into the typed retry Completed event, so
        ''' subscribers receive event args built for this operation rather than the raw
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_retry_material_erp_transferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_retry_material_erp_transferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are built only when a subscriber exists, using the four values
                ' the base class gathered for this particular call.
                RaiseEvent fensavo_retry_material_erp_transferCompleted(Me, New fensavo_retry_material_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_remove_material_erp_transfer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_material_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String) As Boolean
            ' record_no and user_name go into the array in the order the method declares them. If
            ' the array order and the parameter order drifted apart, values would land in the
            ' wrong SOAP elements or fail during serialization; for example, an Integer would end
            ' up in the String slot for user_name.
            Dim results() As Object = Me.Invoke("fensavo_remove_material_erp_transfer", New Object() {company_id, company_key, record_no, user_name})
            ' The single return value of the remove request, read from the first and only entry of
            ' the results array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_remove_material_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns an IAsyncResult at once. callback may be Nothing, in which case the caller
            ' has to wait on or poll that IAsyncResult before calling the End method.
            Return Me.BeginInvoke("fensavo_remove_material_erp_transfer", New Object() {company_id, company_key, record_no, user_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_remove_material_erp_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Expects the IAsyncResult returned by the matching Begin call on this same proxy. The
            ' type of the outcome is set only by the cast that follows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String)
            ' Short overload for callers that do not need to tell calls apart. It forwards Nothing
            ' as the userState.
            Me.fensavo_remove_material_erp_transferAsync(company_id, company_key, record_no, user_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String, ByVal userState As Object)
            ' The callback field for remove is filled lazily, just as for the other operations.
            ' Nothing here depends on which overload made the first call.
            If (Me.fensavo_remove_material_erp_transferOperationCompleted Is Nothing) Then
                Me.fensavo_remove_material_erp_transferOperationCompleted = AddressOf Me.Onfensavo_remove_material_erp_transferOperationCompleted
            End If
            ' All four arguments travel in one array in declared order. The cached delegate is
            ' what lets the handler below raise the remove Completed event.
            Me.InvokeAsync("fensavo_remove_material_erp_transfer", New Object() {company_id, company_key, record_no, user_name}, Me.fensavo_remove_material_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for remove: it passes on the outcome to subscribers, or does nothing
        ''' when the event has no subscriber.
        ''' </summary>
        Private Sub Onfensavo_remove_material_erp_transferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_remove_material_erp_transferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_remove_material_erp_transferCompleted(Me, New fensavo_remove_material_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_work_orders_on_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_planned_work_orders_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dsPlanned_orders As System.Data.DataSet) As System.Data.DataSet
            ' The DataSet is written into the request as XML with its schema, so its tables,
            ' columns and row values reach the server along with machine_id. Serialization only
            ' reads the DataSet passed in, so the call leaves it unchanged.
            Dim results() As Object = Me.Invoke("fensavo_update_planned_work_orders_on_machine", New Object() {company_id, company_key, machine_id, dsPlanned_orders})
            ' The reply DataSet is a new object read from the response, so changes made by the
            ' server are visible only through this return value. It is Nothing if the reply
            ' carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_planned_work_orders_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four arguments as the blocking form. callback and asyncState are not sent; they
            ' only travel with the IAsyncResult.
            Return Me.BeginInvoke("fensavo_update_planned_work_orders_on_machine", New Object() {company_id, company_key, machine_id, dsPlanned_orders}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_planned_work_orders_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the Begin call, then gives back the DataSet read from the
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_orders_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dsPlanned_orders As System.Data.DataSet)
            ' Forwards every argument and Nothing for userState to the full overload below.
            Me.fensavo_update_planned_work_orders_on_machineAsync(company_id, company_key, machine_id, dsPlanned_orders, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_orders_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_planned_work_orders_on_machineOperationCompleted Is Nothing) Then
                Me.fensavo_update_planned_work_orders_on_machineOperationCompleted = AddressOf Me.Onfensavo_update_planned_work_orders_on_machineOperationCompleted
            End If
            ' The DataSet is held in the argument array until the request is sent. If the caller
            ' changes it before the request goes out, those changes may reach the server.
            Me.InvokeAsync("fensavo_update_planned_work_orders_on_machine", New Object() {company_id, company_key, machine_id, dsPlanned_orders}, Me.fensavo_update_planned_work_orders_on_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When a subscriber exists, raises the Completed event for the machine's planned work
        ''' orders with the reply DataSet wrapped in its typed event args.
        ''' </summary>
        Private Sub Onfensavo_update_planned_work_orders_on_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_planned_work_orders_on_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_planned_work_orders_on_machineCompleted(Me, New fensavo_update_planned_work_orders_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_op_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_op_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsOp_texts As System.Data.DataSet) As System.Data.DataSet
            ' Same exchange shape as the planned-work-orders call, minus machine_id: company_id,
            ' company_key and one DataSet go out, and one DataSet comes back.
            Dim results() As Object = Me.Invoke("fensavo_update_op_texts", New Object() {company_id, company_key, dsOp_texts})
            ' The returned DataSet is separate from dsOp_texts. Callers that want the server's
            ' version of the rows must read them from this return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_op_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsOp_texts As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the op-texts update. It returns at once and leaves error handling to
            ' the End method below.
            Return Me.BeginInvoke("fensavo_update_op_texts", New Object() {company_id, company_key, dsOp_texts}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_op_texts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the op-texts request completes if it has not yet, and throws any
            ' captured fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_op_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOp_texts As System.Data.DataSet)
            ' Convenience overload: it forwards Nothing for userState to the overload below.
            Me.fensavo_update_op_textsAsync(company_id, company_key, dsOp_texts, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_op_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOp_texts As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_op_textsOperationCompleted Is Nothing) Then
                Me.fensavo_update_op_textsOperationCompleted = AddressOf Me.Onfensavo_update_op_textsOperationCompleted
            End If
            ' The argument array matches the blocking method's three parameters in order, which
            ' the base class needs in order to serialize them correctly.
            Me.InvokeAsync("fensavo_update_op_texts", New Object() {company_id, company_key, dsOp_texts}, Me.fensavo_update_op_textsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the op-texts Completed event only when at least one handler is attached.
        ''' </summary>
        Private Sub Onfensavo_update_op_textsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_op_textsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_op_textsCompleted(Me, New fensavo_update_op_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_work_order_materials", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_planned_work_order_materials(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_wo_materials As System.Data.DataSet) As System.Data.DataSet
            ' One DataSet of planned work order materials is sent along with company_id and
            ' company_key, and the server's reply DataSet is returned.
            Dim results() As Object = Me.Invoke("fensavo_update_planned_work_order_materials", New Object() {company_id, company_key, dsPlanned_wo_materials})
            ' Nothing comes back if the reply holds no DataSet. Callers that read tables from the
            ' result should allow for that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_planned_work_order_materials(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_wo_materials As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument list as the blocking form, with the APM callback and state added after
            ' it.
            Return Me.BeginInvoke("fensavo_update_planned_work_order_materials", New Object() {company_id, company_key, dsPlanned_wo_materials}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_planned_work_order_materials(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be paired with the Begin call above. The DataSet is read from index 0 of the
            ' results array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_order_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_wo_materials As System.Data.DataSet)
            ' Passes Nothing as userState, so handlers of the materials Completed event get
            ' Nothing in UserState.
            Me.fensavo_update_planned_work_order_materialsAsync(company_id, company_key, dsPlanned_wo_materials, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_order_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_wo_materials As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_planned_work_order_materialsOperationCompleted Is Nothing) Then
                Me.fensavo_update_planned_work_order_materialsOperationCompleted = AddressOf Me.Onfensavo_update_planned_work_order_materialsOperationCompleted
            End If
            ' Starts the materials update without blocking. The reply, an error or a cancellation
            ' all end in the handler below.
            Me.InvokeAsync("fensavo_update_planned_work_order_materials", New Object() {company_id, company_key, dsPlanned_wo_materials}, Me.fensavo_update_planned_work_order_materialsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class callback to the materials Completed event. It does nothing if no
        ''' handler is attached.
        ''' </summary>
        Private Sub Onfensavo_update_planned_work_order_materialsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_planned_work_order_materialsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_planned_work_order_materialsCompleted(Me, New fensavo_update_planned_work_order_materialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_machine_erp_resources_16_1_1" & _ 
            "00", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_machine_erp_resources_16_1_100(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two string literals in the attribute above join into an action ending in
            ' _16_1_100, the same suffix as this method's name. The line break inside the
            ' attribute does not change the action that is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_all_machine_erp_resources_16_1_100", New Object() {company_id, company_key})
            ' Returns the server's DataSet of machine ERP resources for the company, or Nothing if
            ' the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_machine_erp_resources_16_1_100(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only company_id and company_key are sent. callback and asyncState stay on the client
            ' with the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_all_machine_erp_resources_16_1_100", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_machine_erp_resources_16_1_100(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and unpacks the reply of the Begin call, and rethrows any fault it hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_machine_erp_resources_16_1_100Async(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the full overload with Nothing as userState.
            Me.fensavo_get_all_machine_erp_resources_16_1_100Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_machine_erp_resources_16_1_100Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Keeps one cached callback for this resources operation, created the first time the
            ' event form is called on this proxy.
            If (Me.fensavo_get_all_machine_erp_resources_16_1_100OperationCompleted Is Nothing) Then
                Me.fensavo_get_all_machine_erp_resources_16_1_100OperationCompleted = AddressOf Me.Onfensavo_get_all_machine_erp_resources_16_1_100OperationCompleted
            End If
            ' The name string must stay identical to the blocking method's name, including the
            ' _16_1_100 suffix, or the base class cannot find the method metadata.
            Me.InvokeAsync("fensavo_get_all_machine_erp_resources_16_1_100", New Object() {company_id, company_key}, Me.fensavo_get_all_machine_erp_resources_16_1_100OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the resources Completed event with the reply when a handler exists; otherwise the
        ''' reply is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_all_machine_erp_resources_16_1_100OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_all_machine_erp_resources_16_1_100CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_machine_erp_resources_16_1_100Completed(Me, New fensavo_get_all_machine_erp_resources_16_1_100CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_internal_activity_16_1_110", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_16_1_110(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer) As System.Data.DataSet
            ' All 44 arguments go into the array in declared order, because the base class binds
            ' array slot N to the Nth parameter of this method. Any change to the parameter list
            ' needs the same edit in this array, in the Begin form and in the event-style form, or
            ' the values shift into the wrong SOAP elements.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_16_1_110", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list})
            ' Returns whatever DataSet the server builds in reply to the save, or Nothing if the
            ' reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_internal_activity_16_1_110(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same 44 values in the same order as the blocking form, followed by callback and
            ' asyncState, which are not sent to the server.
            Return Me.BeginInvoke("fensavo_save_internal_activity_16_1_110", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_internal_activity_16_1_110(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the save begun above: it rethrows any fault and returns the reply DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_16_1_110Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer)
            ' Forwards all 44 arguments unchanged and adds Nothing as userState.
            Me.fensavo_save_internal_activity_16_1_110Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_internal_activity_16_1_110Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As Integer, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal userState As Object)
            ' Lazily creates the save operation's completion delegate on the first event-style
            ' call, as the other operations do.
            If (Me.fensavo_save_internal_activity_16_1_110OperationCompleted Is Nothing) Then
                Me.fensavo_save_internal_activity_16_1_110OperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_16_1_110OperationCompleted
            End If
            ' This array must stay identical in content and order to the one in the blocking form.
            ' A mismatch would send different values depending on which form the caller used.
            Me.InvokeAsync("fensavo_save_internal_activity_16_1_110", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list}, Me.fensavo_save_internal_activity_16_1_110OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes on the save outcome to subscribers of its Completed event, or drops it when there
        ''' are none.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activity_16_1_110OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_internal_activity_16_1_110CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_internal_activity_16_1_110Completed(Me, New fensavo_save_internal_activity_16_1_110CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<summary>
        '''<remarks/>
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_16_1_101", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_internal_activity_16_1_101(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1 As String) As Integer
            ' 40 arguments are sent, including the three Date values create_date, due_date and
            ' cancel_date. Date is a value type, so each one is always serialized, and one the
            ' caller never set is sent as Date.MinValue.
            Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_16_1_101", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1})
            ' Unlike the DataSet and Boolean operations above, this result is an Integer taken
            ' from results(0).
            Return CType(results(0),Integer)
        End Function
        
    End Class
    
End Namespace
