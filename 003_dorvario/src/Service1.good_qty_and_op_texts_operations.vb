' Client proxy members that call remote SOAP operations over HTTP and return the reply as a
' DataSet, Double, Boolean, Integer or String. Most operations come in three shapes: a blocking
' call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based form
' through InvokeAsync with a private completion handler. The argument array in every shape must
' follow the parameter order of the attributed blocking method whose name matches the operation
' string. The blocking and End methods read the return value from element 0 of the results array.
' The event-based form creates one completion delegate per operation on first use, stores it in a
' field and reuses it, and its handler raises the public Completed event only when a handler is
' attached. For the one operation with a ByRef array parameter, the returned array is element 1 of
' the results, and only the blocking and End methods copy it back to the caller.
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
        
        '''<remarks/>
        Public Function Endfensavo_get_card_no_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' asyncResult must come from Beginfensavo_get_card_no_machine on this same instance.
            ' EndInvoke waits if the call is still running and rethrows any fault from the service
            ' here rather than in the callback. results(0) is the single return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_no_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Passing Nothing as userState means this overload can have only one call outstanding
            ' at a time on this instance. The base class keys pending asynchronous calls by
            ' userState, so a second call made before the first completes throws
            ' ArgumentException. For parallel calls, use the overload that takes userState and
            ' pass a distinct object each time.
            Me.fensavo_get_card_no_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_no_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and cached in the
            ' field. Later calls on the same proxy instance reuse that delegate instead of
            ' allocating a new one.
            If (Me.fensavo_get_card_no_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_no_machineOperationCompleted = AddressOf Me.Onfensavo_get_card_no_machineOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion handler
            ' below runs on the thread that started the call, such as a UI thread, and not on a
            ' pool thread. userState comes back unchanged in the event arguments and also
            ' identifies this call to CancelAsync.
            Me.InvokeAsync("fensavo_get_card_no_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_card_no_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class and re-wraps its results,
        ''' error, cancelled flag and user state in the operation-specific argument type.
        ''' </summary>
        Private Sub Onfensavo_get_card_no_machineOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the results are dropped and any fault held in Error is
            ' never surfaced anywhere.
            If (Not (Me.fensavo_get_card_no_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_no_machineCompleted(Me, New fensavo_get_card_no_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_good_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String) As Double
            ' Blocks until the response arrives. Invoke finds the operation by this name string,
            ' which must equal this method's name, and serializes the array elements by position
            ' against this method's parameters as wrapped literal XML. Renaming the method, or
            ' reordering the array without also reordering the parameters, breaks the request.
            Dim results() As Object = Me.Invoke("fensavo_get_good_qty", New Object() {company_id, company_key, batch_no})
            ' For this operation results holds a single element, the boxed Double. A SOAP fault is
            ' thrown from Invoke as a SoapException before this line runs.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback passed here runs on a worker thread, not on the caller's
            ' synchronization context, so UI code must marshal back itself. Every Begin call
            ' should be paired with Endfensavo_get_good_qty, which is where the result and any
            ' error are obtained.
            Return Me.BeginInvoke("fensavo_get_good_qty", New Object() {company_id, company_key, batch_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_good_qty(ByVal asyncResult As System.IAsyncResult) As Double
            ' Pairs only with the Begin call above on the same instance. results(0) is a boxed
            ' Double that CType unboxes, giving the same value the blocking call would return.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String)
            ' Sends Nothing as userState, so the one-outstanding-call limit of the no-state
            ' overloads applies here as well.
            Me.fensavo_get_good_qtyAsync(company_id, company_key, batch_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String, ByVal userState As Object)
            ' Uses the same lazy caching as the other operations. The field belongs to the
            ' instance, so every proxy object keeps its own delegate.
            If (Me.fensavo_get_good_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_good_qtyOperationCompleted = AddressOf Me.Onfensavo_get_good_qtyOperationCompleted
            End If
            ' Sends the same request as the blocking call. On completion, the base class posts to
            ' the cached handler on the captured context.
            Me.InvokeAsync("fensavo_get_good_qty", New Object() {company_id, company_key, batch_no}, Me.fensavo_get_good_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion arguments into this operation's own argument type
        ''' before raising the event.
        ''' </summary>
        Private Sub Onfensavo_get_good_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_good_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_good_qtyCompleted(Me, New fensavo_get_good_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_good_qty_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_good_qty_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String) As Double
            ' This call takes the same arguments and returns the same type as
            ' fensavo_get_good_qty. Only the SOAP action and request element name differ, so which
            ' of the two is called decides which operation the service runs.
            Dim results() As Object = Me.Invoke("fensavo_get_good_qty_2_6_I", New Object() {company_id, company_key, batch_no})
            ' The reply is a boxed Double in results(0), unpacked exactly as for the other
            ' quantity call.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_good_qty_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin/End pair uses the same operation name string, so it also reaches the
            ' _2_6_I operation and not the other quantity call.
            Return Me.BeginInvoke("fensavo_get_good_qty_2_6_I", New Object() {company_id, company_key, batch_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_good_qty_2_6_I(ByVal asyncResult As System.IAsyncResult) As Double
            ' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke blocks
            ' if the reply has not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_good_qty_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String)
            ' Passes Nothing as userState, so overlapping calls through this overload throw.
            Me.fensavo_get_good_qty_2_6_IAsync(company_id, company_key, batch_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_good_qty_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_no As String, ByVal userState As Object)
            ' Caches the completion delegate on first use, as for the other operations.
            If (Me.fensavo_get_good_qty_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_good_qty_2_6_IOperationCompleted = AddressOf Me.Onfensavo_get_good_qty_2_6_IOperationCompleted
            End If
            ' The operation name here must match the blocking method's name for Invoke's lookup to
            ' succeed.
            Me.InvokeAsync("fensavo_get_good_qty_2_6_I", New Object() {company_id, company_key, batch_no}, Me.fensavo_get_good_qty_2_6_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event with results, error, cancelled flag and user state copied
        ''' from the base-class arguments.
        ''' </summary>
        Private Sub Onfensavo_get_good_qty_2_6_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_good_qty_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_good_qty_2_6_ICompleted(Me, New fensavo_get_good_qty_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_order_machine_eff", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_machine_eff(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal card_no As String) As System.Data.DataSet
            ' The five elements must keep parameter order: company_id, company_key, machine_id,
            ' choice, card_no. choice is an Integer and is sent as an XML int, and its meaning is
            ' decided by the service, not by this code.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_machine_eff", New Object() {company_id, company_key, machine_id, choice, card_no})
            ' The DataSet is rebuilt on the client from the schema and data carried in the
            ' response, so its tables and columns are whatever the service sends.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_machine_eff(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same five-element array as the blocking call. BeginInvoke returns at
            ' once, and the reply is collected by the End method.
            Return Me.BeginInvoke("fensavo_get_stat_order_machine_eff", New Object() {company_id, company_key, machine_id, choice, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order_machine_eff(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any fault from the service here. results(0) is the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_machine_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal card_no As String)
            ' Uses Nothing as userState, which limits this overload to one outstanding call per
            ' instance.
            Me.fensavo_get_stat_order_machine_effAsync(company_id, company_key, machine_id, choice, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_machine_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal choice As Integer, ByVal card_no As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.fensavo_get_stat_order_machine_effOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_order_machine_effOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_machine_effOperationCompleted
            End If
            ' Builds the argument array in the same order as the blocking call, so the request is
            ' identical.
            Me.InvokeAsync("fensavo_get_stat_order_machine_eff", New Object() {company_id, company_key, machine_id, choice, card_no}, Me.fensavo_get_stat_order_machine_effOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips building event arguments when nobody is subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_stat_order_machine_effOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stat_order_machine_effCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_machine_effCompleted(Me, New fensavo_get_stat_order_machine_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_order_stop_reason_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_stop_reason_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Sends four strings in the order company_id, company_key, machine_id, card_no.
            ' Swapping machine_id and card_no in the array would send each value under the other
            ' element name without any compile error, because both are strings.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_stop_reason_new", New Object() {company_id, company_key, machine_id, card_no})
            ' The reply is a DataSet whose shape is defined by the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_stop_reason_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without waiting. The result is obtained only through the End
            ' method.
            Return Me.BeginInvoke("fensavo_get_stat_order_stop_reason_new", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order_stop_reason_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Unpacks the DataSet from element 0 after EndInvoke completes or rethrows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Delegates with Nothing as userState.
            Me.fensavo_get_stat_order_stop_reason_newAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.fensavo_get_stat_order_stop_reason_newOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_order_stop_reason_newOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_stop_reason_newOperationCompleted
            End If
            ' Sends the same four arguments as the blocking call.
            Me.InvokeAsync("fensavo_get_stat_order_stop_reason_new", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_stat_order_stop_reason_newOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion data to subscribers of the completed event.
        ''' </summary>
        Private Sub Onfensavo_get_stat_order_stop_reason_newOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stat_order_stop_reason_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_stop_reason_newCompleted(Me, New fensavo_get_stat_order_stop_reason_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_material_for_planned_orders_Jeeves", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_material_for_planned_orders_Jeeves(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent, and the results array holds just the
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_material_for_planned_orders_Jeeves", New Object() {company_id, company_key})
            ' The DataSet is built from the schema and data carried in the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_material_for_planned_orders_Jeeves(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the two-element array and returns at once.
            Return Me.BeginInvoke("fensavo_get_material_for_planned_orders_Jeeves", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_material_for_planned_orders_Jeeves(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the DataSet after EndInvoke completes or rethrows a fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_material_for_planned_orders_JeevesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as userState.
            Me.fensavo_get_material_for_planned_orders_JeevesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_material_for_planned_orders_JeevesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.fensavo_get_material_for_planned_orders_JeevesOperationCompleted Is Nothing) Then
                Me.fensavo_get_material_for_planned_orders_JeevesOperationCompleted = AddressOf Me.Onfensavo_get_material_for_planned_orders_JeevesOperationCompleted
            End If
            ' Sends the same two arguments as the blocking call.
            Me.InvokeAsync("fensavo_get_material_for_planned_orders_Jeeves", New Object() {company_id, company_key}, Me.fensavo_get_material_for_planned_orders_JeevesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_material_for_planned_orders_JeevesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_material_for_planned_orders_JeevesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_material_for_planned_orders_JeevesCompleted(Me, New fensavo_get_material_for_planned_orders_JeevesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_import_json_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_import_json_data(ByVal company_id As String, ByVal company_key As String, ByVal strFile_type As String, ByVal strFile_content As String, ByVal strFile_data As String, ByVal strFile_name As String) As String
            ' Six strings are sent in parameter order. Swapping strFile_content and strFile_data
            ' in the array would silently send each value under the other element name, because
            ' both are strings.
            Dim results() As Object = Me.Invoke("fensavo_import_json_data", New Object() {company_id, company_key, strFile_type, strFile_content, strFile_data, strFile_name})
            ' The reply is a single String in results(0). A Nothing reply stays Nothing after
            ' CType.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_import_json_data(ByVal company_id As String, ByVal company_key As String, ByVal strFile_type As String, ByVal strFile_content As String, ByVal strFile_data As String, ByVal strFile_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin/End pair sends the same six strings in the same order.
            Return Me.BeginInvoke("fensavo_import_json_data", New Object() {company_id, company_key, strFile_type, strFile_content, strFile_data, strFile_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_import_json_data(ByVal asyncResult As System.IAsyncResult) As String
            ' Unpacks the String reply after EndInvoke completes or rethrows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_import_json_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFile_type As String, ByVal strFile_content As String, ByVal strFile_data As String, ByVal strFile_name As String)
            ' Passes Nothing as userState, so only one call through this overload may be pending.
            Me.fensavo_import_json_dataAsync(company_id, company_key, strFile_type, strFile_content, strFile_data, strFile_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_import_json_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFile_type As String, ByVal strFile_content As String, ByVal strFile_data As String, ByVal strFile_name As String, ByVal userState As Object)
            ' The delegate is created once and then reused for later calls.
            If (Me.fensavo_import_json_dataOperationCompleted Is Nothing) Then
                Me.fensavo_import_json_dataOperationCompleted = AddressOf Me.Onfensavo_import_json_dataOperationCompleted
            End If
            ' Sends the six-element array with the cached completion delegate.
            Me.InvokeAsync("fensavo_import_json_data", New Object() {company_id, company_key, strFile_type, strFile_content, strFile_data, strFile_name}, Me.fensavo_import_json_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in this operation's own argument type.
        ''' </summary>
        Private Sub Onfensavo_import_json_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_import_json_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_import_json_dataCompleted(Me, New fensavo_import_json_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/perform_jeeves_scrap_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function perform_jeeves_scrap_qty(ByVal company_id As String, ByVal company_key As String, ByVal t_card_no As Integer, ByVal t_machine As String, ByVal scrap_trans_time As Date, ByVal t_good_qty As Double, ByVal t_scrap_qty As Double, ByRef arlMachine_state() As Object, ByVal str_order_no As String, ByVal strOp_number As String, ByVal strScrap_reason As String, ByVal iJeeves_company_id As Integer, ByVal strJeeves_server_prefix As String) As Integer
            ' Each element of arlMachine_state is written with an xsi:type for its runtime type,
            ' so every element must be a type the XML serializer knows, or Invoke throws
            ' InvalidOperationException. The reply gives results = {Integer return value, updated
            ' array}.
            Dim results() As Object = Me.Invoke("perform_jeeves_scrap_qty", New Object() {company_id, company_key, t_card_no, t_machine, scrap_trans_time, t_good_qty, t_scrap_qty, arlMachine_state, str_order_no, strOp_number, strScrap_reason, iJeeves_company_id, strJeeves_server_prefix})
            ' Replaces the caller's array reference with the array deserialized from the response.
            ' The array passed in is not changed in place, so other references to it still see the
            ' old contents.
            arlMachine_state = CType(results(1),Object())
            ' The return value is element 0 even though the ByRef array also comes back. The order
            ' is the return value first, then ByRef parameters in declaration order.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginperform_jeeves_scrap_qty(ByVal company_id As String, ByVal company_key As String, ByVal t_card_no As Integer, ByVal t_machine As String, ByVal scrap_trans_time As Date, ByVal t_good_qty As Double, ByVal t_scrap_qty As Double, ByVal arlMachine_state() As Object, ByVal str_order_no As String, ByVal strOp_number As String, ByVal strScrap_reason As String, ByVal iJeeves_company_id As Integer, ByVal strJeeves_server_prefix As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' arlMachine_state is ByVal here because the Begin call only sends it. The updated
            ' array is obtained through the ByRef parameter of the End method below.
            Return Me.BeginInvoke("perform_jeeves_scrap_qty", New Object() {company_id, company_key, t_card_no, t_machine, scrap_trans_time, t_good_qty, t_scrap_qty, arlMachine_state, str_order_no, strOp_number, strScrap_reason, iJeeves_company_id, strJeeves_server_prefix}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endperform_jeeves_scrap_qty(ByVal asyncResult As System.IAsyncResult, ByRef arlMachine_state() As Object) As Integer
            ' Unpacks results in the same way as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 1 is written into the variable passed to this End method, which need not be
            ' the variable given to the Begin call.
            arlMachine_state = CType(results(1),Object())
            ' The Integer return value is element 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub perform_jeeves_scrap_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal t_card_no As Integer, ByVal t_machine As String, ByVal scrap_trans_time As Date, ByVal t_good_qty As Double, ByVal t_scrap_qty As Double, ByVal arlMachine_state() As Object, ByVal str_order_no As String, ByVal strOp_number As String, ByVal strScrap_reason As String, ByVal iJeeves_company_id As Integer, ByVal strJeeves_server_prefix As String)
            ' Passes Nothing as userState, so only one outstanding call is allowed through this
            ' overload.
            Me.perform_jeeves_scrap_qtyAsync(company_id, company_key, t_card_no, t_machine, scrap_trans_time, t_good_qty, t_scrap_qty, arlMachine_state, str_order_no, strOp_number, strScrap_reason, iJeeves_company_id, strJeeves_server_prefix, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub perform_jeeves_scrap_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal t_card_no As Integer, ByVal t_machine As String, ByVal scrap_trans_time As Date, ByVal t_good_qty As Double, ByVal t_scrap_qty As Double, ByVal arlMachine_state() As Object, ByVal str_order_no As String, ByVal strOp_number As String, ByVal strScrap_reason As String, ByVal iJeeves_company_id As Integer, ByVal strJeeves_server_prefix As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.perform_jeeves_scrap_qtyOperationCompleted Is Nothing) Then
                Me.perform_jeeves_scrap_qtyOperationCompleted = AddressOf Me.Onperform_jeeves_scrap_qtyOperationCompleted
            End If
            ' The array is passed ByVal, so the caller's variable is never updated. The returned
            ' array is reachable only through the Results handed to the completion event
            ' arguments.
            Me.InvokeAsync("perform_jeeves_scrap_qty", New Object() {company_id, company_key, t_card_no, t_machine, scrap_trans_time, t_good_qty, t_scrap_qty, arlMachine_state, str_order_no, strOp_number, strScrap_reason, iJeeves_company_id, strJeeves_server_prefix}, Me.perform_jeeves_scrap_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the base-class results, including the returned array, into the event arguments.
        ''' </summary>
        Private Sub Onperform_jeeves_scrap_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.perform_jeeves_scrap_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent perform_jeeves_scrap_qtyCompleted(Me, New perform_jeeves_scrap_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_sf297_wo_start", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_sf297_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As String) As Boolean
            ' Sends wo and op as strings after the company_id and company_key pair. The Boolean
            ' reply is results(0).
            Dim results() As Object = Me.Invoke("fensavo_verify_sf297_wo_start", New Object() {company_id, company_key, wo, op})
            ' CType unboxes the Boolean returned by the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_verify_sf297_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without waiting. The Boolean is read by the End method.
            Return Me.BeginInvoke("fensavo_verify_sf297_wo_start", New Object() {company_id, company_key, wo, op}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_verify_sf297_wo_start(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Unpacks the Boolean after EndInvoke completes or rethrows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_sf297_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As String)
            ' Passes Nothing as userState.
            Me.fensavo_verify_sf297_wo_startAsync(company_id, company_key, wo, op, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_sf297_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.fensavo_verify_sf297_wo_startOperationCompleted Is Nothing) Then
                Me.fensavo_verify_sf297_wo_startOperationCompleted = AddressOf Me.Onfensavo_verify_sf297_wo_startOperationCompleted
            End If
            ' Sends the same four arguments as the blocking call.
            Me.InvokeAsync("fensavo_verify_sf297_wo_start", New Object() {company_id, company_key, wo, op}, Me.fensavo_verify_sf297_wo_startOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_verify_sf297_wo_startOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_sf297_wo_startCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_sf297_wo_startCompleted(Me, New fensavo_verify_sf297_wo_startCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_op_texts_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_op_texts_dataset(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company_id and company_key pair is sent. The DataSet's tables and columns
            ' are those defined by the service's response schema.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_op_texts_dataset", New Object() {company_id, company_key})
            ' Returns the DataSet rebuilt from the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_empty_op_texts_dataset(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the two-element array and returns immediately.
            Return Me.BeginInvoke("fensavo_get_empty_op_texts_dataset", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_empty_op_texts_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Unpacks the DataSet after EndInvoke completes or rethrows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_empty_op_texts_datasetAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as userState.
            Me.fensavo_get_empty_op_texts_datasetAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_empty_op_texts_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.fensavo_get_empty_op_texts_datasetOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_op_texts_datasetOperationCompleted = AddressOf Me.Onfensavo_get_empty_op_texts_datasetOperationCompleted
            End If
            ' Sends the same two arguments as the blocking call.
            Me.InvokeAsync("fensavo_get_empty_op_texts_dataset", New Object() {company_id, company_key}, Me.fensavo_get_empty_op_texts_datasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in this operation's own argument type.
        ''' </summary>
        Private Sub Onfensavo_get_empty_op_texts_datasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_empty_op_texts_datasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_empty_op_texts_datasetCompleted(Me, New fensavo_get_empty_op_texts_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_bulk_synch_op_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_bulk_synch_op_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsIn As System.Data.DataSet) As Boolean
            ' dsIn is serialized whole, as schema plus a diffgram of its data, so each row's state
            ' (added, modified, deleted) travels with it. The request grows with the number of
            ' rows.
            Dim results() As Object = Me.Invoke("fensavo_bulk_synch_op_texts", New Object() {company_id, company_key, dsIn})
            ' The Boolean reply is unboxed from results(0).
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_bulk_synch_op_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsIn As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three-element array as the blocking call.
            Return Me.BeginInvoke("fensavo_bulk_synch_op_texts", New Object() {company_id, company_key, dsIn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_bulk_synch_op_texts(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Unpacks the Boolean after EndInvoke completes or rethrows.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_bulk_synch_op_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsIn As System.Data.DataSet)
            ' Forwards to the overload that takes userState, passing Nothing, so only one call
            ' through this overload may be pending at a time.
            Me.fensavo_bulk_synch_op_textsAsync(company_id, company_key, dsIn, Nothing)
        End Sub
        
    End Class
    
End Namespace
