' Sends administrative SOAP requests about machine properties, machine-setting properties,
' property units and tool properties to a remote web service, and turns each reply into a DataSet
' or a Boolean. Most operations come in three shapes that make the same wire call: a blocking
' method, a Begin/End pair, and an event-based Async pair that completes through a private
' On...Completed handler. Every shape passes the operation name as a string to the
' SoapHttpClientProtocol base, which reads the SOAP settings from the attributed blocking method
' with that name, so the method name and each string must stay in step. The event-based shape
' creates its completion delegate on first use and reuses it, and raises the public completed
' event only when a handler is attached. Every request sends company_id and company_key first,
' then the values specific to that operation in the exact order of the blocking method's
' parameters.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Wrapped style sends company_id,
        ''' company_key, machine_id and group_record_link as child elements of one request element
        ''' named after the operation, in this parameter order, using literal XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_available_machine_properties", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer) As System.Data.DataSet
            ' Invoke serializes the array by position against this method's parameters and blocks
            ' until the reply arrives. A SOAP fault or transport failure comes out here as an
            ' exception, so no value is returned in that case.
            Dim results() As Object = Me.Invoke("fensavo_get_available_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link})
            ' Element 0 of the reply array holds the return value. If the service sends back no
            ' DataSet, the cast yields Nothing, so callers test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback, if one is given, runs when the
        ''' reply arrives, and asyncState comes back through the AsyncState property of the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_available_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_available_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult that the matching Begin call returned. It waits if the request is
        ''' still running, and any fault or transport error from the request is raised here rather
        ''' than in the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_available_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same result handling as the blocking call: element 0 is cast to DataSet, and a
            ' missing DataSet becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the completed event carries no
        ''' state that would tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer)
            Me.fensavo_get_available_machine_propertiesAsync(company_id, company_key, machine_id, group_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_available_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal userState As Object)
            ' The completion delegate is created once and kept in a field, so later calls reuse
            ' the same instance instead of making a new one for each request.
            If (Me.fensavo_get_available_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_machine_propertiesOperationCompleted
            End If
            ' Returns at once. When the reply arrives, the base class calls the stored delegate
            ' with an InvokeCompletedEventArgs; under the event-based pattern this is posted to
            ' the synchronization context that was current here, such as a UI thread.
            Me.InvokeAsync("fensavo_get_available_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, Me.fensavo_get_available_machine_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion from the base class into the typed public event for this
        ''' operation.
        ''' </summary>
        Private Sub Onfensavo_get_available_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field holds the attached handlers. When none is attached, the
            ' reply and any error it carries are dropped without notice.
            If (Not (Me.fensavo_get_available_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed event args.
                ' When Error is set or Cancelled is True the results may hold no value, so
                ' handlers check those two first.
                RaiseEvent fensavo_get_available_machine_propertiesCompleted(Me, New fensavo_get_available_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A wrapped, literal request with three child elements: company_id, company_key and
        ''' machine_id. Both this action string and the name passed to Invoke below must match the
        ''' server's operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_selected_machine_properties", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Unlike the available-properties call, no group link is sent; only the three values
            ' go out, in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_machine_properties", New Object() {company_id, company_key, machine_id})
            ' A DataSet reply. A missing reply value casts to Nothing rather than to an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the selected-properties request. The callback and asyncState are
        ''' not part of the SOAP body; BeginInvoke keeps them for the completion.
        ''' </summary>
        Public Function Beginfensavo_get_selected_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_machine_properties", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts to DataSet the same way as the blocking method. If that method's return type
        ''' changes, this method and the typed event args must change with it.
        ''' </summary>
        Public Function Endfensavo_get_selected_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The completed event still fires, but UserState will be
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_selected_machine_propertiesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_selected_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Created on first use and shared by every later call to this operation on this
            ' instance.
            If (Me.fensavo_get_selected_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_machine_propertiesOperationCompleted
            End If
            ' The userState given here comes back in the completed event args. CancelAsync on the
            ' base class also takes that object to pick the call it should cancel.
            Me.InvokeAsync("fensavo_get_selected_machine_properties", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_selected_machine_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_selected_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completed selected-properties reply is discarded.
            If (Not (Me.fensavo_get_selected_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class results in the typed args for this operation, keeping the
                ' original error and cancel flags.
                RaiseEvent fensavo_get_selected_machine_propertiesCompleted(Me, New fensavo_get_selected_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp;. The joined text must equal the
        ''' server's action exactly, so a stray space or character at the join would break the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_create_machine_setting_machine_proper"& _ 
            "ty", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer) As Boolean
            ' property_record_link and property_opc_record_link are both Integer, so swapping them
            ' here would still compile and send each value under the other's element name. Keep
            ' the array order identical to the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_create_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link})
            ' A Boolean reply. Under VB rules, CType on a missing value gives False, so False can
            ' mean either a negative answer or an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the create call. It sends the same five values in the same order as the
        ''' blocking method.
        ''' </summary>
        Public Function Beginfensavo_create_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the create request is raised here. Otherwise element 0 is cast to
        ''' Boolean, and a missing value again becomes False.
        ''' </summary>
        Public Function Endfensavo_create_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer)
            Me.fensavo_create_machine_setting_machine_propertyAsync(company_id, company_key, machine_id, property_record_link, property_opc_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
            ' The create operation has its own delegate field, so its completions never go through
            ' another operation's handler.
            If (Me.fensavo_create_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_create_machine_setting_machine_propertyOperationCompleted
            End If
            ' The five values are listed again here. Any change to the parameter order must be
            ' made in the blocking, Begin and Async forms alike.
            Me.InvokeAsync("fensavo_create_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, Me.fensavo_create_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' The completed event is raised only when a handler is attached.
            If (Not (Me.fensavo_create_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result arrives inside Results, together with Error, Cancelled and
                ' UserState.
                RaiseEvent fensavo_create_machine_setting_machine_propertyCompleted(Me, New fensavo_create_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with the create call, the action string is joined from two literals and must match
        ''' the server's name exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_machine_setting_machine_propert"& _ 
            "y", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' The target row is named by record_no alone; no machine_id is sent with this request.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_setting_machine_property", New Object() {company_id, company_key, record_no})
            ' A missing Boolean reply casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking delete. The same three values go out as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_delete_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from the delete request are raised here, not in the Begin call.
        ''' </summary>
        Public Function Endfensavo_delete_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_machine_setting_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate is made on the first Async delete and reused afterwards.
            If (Me.fensavo_delete_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_machine_setting_machine_propertyOperationCompleted
            End If
            ' The request is sent in the background; the stored delegate receives the outcome.
            Me.InvokeAsync("fensavo_delete_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the delete result and any error are lost.
            If (Not (Me.fensavo_delete_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base-class outcome into the typed delete args.
                RaiseEvent fensavo_delete_machine_setting_machine_propertyCompleted(Me, New fensavo_delete_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is joined from two literals; the joined value must match the server
        ''' operation exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_machine_setting_machine_propert"& _ 
            "y", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal property_opc_record_link As Integer) As Boolean
            ' Only record_no and property_opc_record_link follow the company values. record_no
            ' picks the target row, and the second Integer is the value sent with it.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_setting_machine_property", New Object() {company_id, company_key, record_no, property_opc_record_link})
            ' A missing reply value casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the update call, with the same four values in the same order.
        ''' </summary>
        Public Function Beginfensavo_update_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_machine_setting_machine_property", New Object() {company_id, company_key, record_no, property_opc_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is cast to Boolean in the same way as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal property_opc_record_link As Integer)
            Me.fensavo_update_machine_setting_machine_propertyAsync(company_id, company_key, record_no, property_opc_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
            ' The update operation keeps its own delegate field, made on first use.
            If (Me.fensavo_update_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_update_machine_setting_machine_propertyOperationCompleted
            End If
            ' The four values are sent in the same order as in the blocking method.
            Me.InvokeAsync("fensavo_update_machine_setting_machine_property", New Object() {company_id, company_key, record_no, property_opc_record_link}, Me.fensavo_update_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the update outcome is dropped.
            If (Not (Me.fensavo_update_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_machine_setting_machine_propertyCompleted(Me, New fensavo_update_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The numeric suffix is part of the server's action name and of the operation name, and
        ''' must be copied unchanged into every string that refers to this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_machine_setting_part_type_prope"& _ 
            "rty_16_1_121", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_setting_part_type_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String) As Boolean
            ' The whole DataSet goes into the request through its own XML serialization, which
            ' writes its schema and rows. Large sets make large requests, and this call blocks
            ' until the server answers.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_setting_part_type_property_16_1_121", New Object() {company_id, company_key, data, employee})
            ' A Boolean reply; a missing value casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The DataSet is sent as the third value, and employee is sent last as
        ''' a plain string.
        ''' </summary>
        Public Function Beginfensavo_update_machine_setting_part_type_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_machine_setting_part_type_property_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors raised while sending or on the server surface here.
        ''' </summary>
        Public Function Endfensavo_update_machine_setting_part_type_property_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String)
            Me.fensavo_update_machine_setting_part_type_property_16_1_121Async(company_id, company_key, data, employee, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal userState As Object)
            ' The delegate for this operation is created once and reused.
            If (Me.fensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted
            End If
            ' The DataSet reference is placed in the argument array and serialized when the base
            ' class writes the request.
            Me.InvokeAsync("fensavo_update_machine_setting_part_type_property_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_machine_setting_part_type_property_16_1_121OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_update_machine_setting_part_type_property_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_machine_setting_part_type_property_16_1_121Completed(Me, New fensavo_update_machine_setting_part_type_property_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by record number, with the same request shape as the machine-setting delete but
        ''' under its own action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_property", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends the company values and record_no only.
            Dim results() As Object = Me.Invoke("fensavo_delete_property", New Object() {company_id, company_key, record_no})
            ' A missing Boolean reply becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_delete_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the delete request is raised here.
        ''' </summary>
        Public Function Endfensavo_delete_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is made lazily and then reused on later calls.
        ''' </summary>
        Public Overloads Sub fensavo_delete_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_propertyOperationCompleted
            End If
            ' The userState passed here comes back in the completed event args.
            Me.InvokeAsync("fensavo_delete_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_propertyOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is dropped.
            If (Not (Me.fensavo_delete_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_propertyCompleted(Me, New fensavo_delete_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no filter values: the request carries only company_id and company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_property_units", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_property_units(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The argument array has just the two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_property_units", New Object() {company_id, company_key})
            ' A missing DataSet casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_property_units(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_property_units", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from element 0 of the completed call.
        ''' </summary>
        Public Function Endfensavo_get_property_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_property_unitsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_property_unitsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_property_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards.
            If (Me.fensavo_get_property_unitsOperationCompleted Is Nothing) Then
                Me.fensavo_get_property_unitsOperationCompleted = AddressOf Me.Onfensavo_get_property_unitsOperationCompleted
            End If
            ' Only the two company values are sent, and the same name string is used as in the
            ' blocking method.
            Me.InvokeAsync("fensavo_get_property_units", New Object() {company_id, company_key}, Me.fensavo_get_property_unitsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_property_unitsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_get_property_unitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_property_unitsCompleted(Me, New fensavo_get_property_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The numeric suffix belongs to the server's action and operation name and must match
        ''' exactly in every string here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_tool_property_16_1_105", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_property_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
            ' Ten values are matched by position. Several are Integer, so swapping view_order and
            ' data_source, for example, would compile and send each number under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_property_16_1_105", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
            ' A missing Boolean reply casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Begin form repeats all ten values, then adds callback and asyncState, which are not
        ''' sent to the server.
        ''' </summary>
        Public Function Beginfensavo_update_tool_property_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_tool_property_16_1_105", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_tool_property_16_1_105(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults from the update are raised here; otherwise element 0 is cast to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all ten values and passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_tool_property_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
            Me.fensavo_update_tool_property_16_1_105Async(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_tool_property_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
            ' The delegate for the tool-property update is created once.
            If (Me.fensavo_update_tool_property_16_1_105OperationCompleted Is Nothing) Then
                Me.fensavo_update_tool_property_16_1_105OperationCompleted = AddressOf Me.Onfensavo_update_tool_property_16_1_105OperationCompleted
            End If
            ' The array must list the values in the same order as the blocking and Begin forms.
            Me.InvokeAsync("fensavo_update_tool_property_16_1_105", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_update_tool_property_16_1_105OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_tool_property_16_1_105OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result of the tool-property update is discarded.
            If (Not (Me.fensavo_update_tool_property_16_1_105CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_tool_property_16_1_105Completed(Me, New fensavo_update_tool_property_16_1_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A lookup that sends only the two company values and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_tool_properties", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_properties(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' No filter or record number is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_properties", New Object() {company_id, company_key})
            ' A missing DataSet casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_properties", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 of the completed call to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_tool_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tool_propertiesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once and reused for later calls.
            If (Me.fensavo_get_tool_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_tool_propertiesOperationCompleted
            End If
            ' The userState comes back in the completed args, so a handler can match a reply to
            ' its request.
            Me.InvokeAsync("fensavo_get_tool_properties", New Object() {company_id, company_key}, Me.fensavo_get_tool_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_propertiesOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the reply is dropped.
            If (Not (Me.fensavo_get_tool_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_propertiesCompleted(Me, New fensavo_get_tool_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The numeric suffix matches the one on the tool-property update and is part of the
        ''' server's name for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_create_tool_property_16_1_105", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_property_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
            ' The field list is the same as in the tool-property update call except that no
            ' record_no is sent, so description follows the company values directly.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_property_16_1_105", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
            ' The result is a Boolean, not a new record number; a missing value casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the create call, with the same nine values. callback and asyncState stay
        ''' local and are not sent in the request.
        ''' </summary>
        Public Function Beginfensavo_create_tool_property_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_tool_property_16_1_105", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
