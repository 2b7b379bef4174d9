' Wraps remote SOAP operations that read and change machine and tool-machine property records.
' Each operation comes in three calling styles built on the inherited SoapHttpClientProtocol: a
' blocking method that carries the SoapDocumentMethodAttribute and calls Invoke, a Begin/End pair
' over BeginInvoke and EndInvoke, and Async overloads that call InvokeAsync and finish in a
' private handler that raises a typed Completed event. All three styles name the operation by the
' same string. Invoke, BeginInvoke and InvokeAsync look that string up as a method on this class
' to read its SOAP metadata, so the string and the blocking method's name must stay identical.
' Every call sends company_id and company_key first, then the operation's own arguments in
' declared order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' InvokeAsync calls this completion handler for
        ''' fensavo_update_tool_machine_setting_tool_type_property_16_1_121 through the
        ''' SendOrPostCallback stored in that operation's OperationCompleted field. InvokeAsync
        ''' posts the callback to the synchronization context that was current when the call
        ''' started, so a UI subscriber runs on its own thread.
        ''' </summary>
        Private Sub Onfensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted(ByVal arg As Object)
            ' VB stores the handlers of an event in a hidden field whose name ends in Event. This
            ' check skips building the event args when no handler is attached.
            If (Not (Me.fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEvent) Is Nothing) Then
                ' The callback signature only allows Object, but InvokeAsync always passes an
                ' InvokeCompletedEventArgs, so this cast holds for callbacks that InvokeAsync
                ' raises.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. When the call
                ' failed or was cancelled, Error or Cancelled is set, and Results cannot be relied
                ' on to hold a value.
                RaiseEvent fensavo_update_tool_machine_setting_tool_type_property_16_1_121Completed(Me, New fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and Wrapped style, the request body is one element named after the
        ''' method in the request namespace, with one child element per parameter. The first
        ''' argument is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_tool_machine_property", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' The array order must match the parameter order. For example, a call with ("A", "K",
            ' 5) sends {"A", "K", 5}, which fills company_id, company_key and record_no in that
            ' order. A network failure or SOAP fault is thrown here as an exception instead of
            ' being returned as False.
            Dim results() As Object = Me.Invoke("fensavo_delete_tool_machine_property", New Object() {company_id, company_key, record_no})
            ' Invoke puts the deserialized return value at index 0, followed by any ByRef
            ' parameters. This method has none, so the array holds only the Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns at once. The callback runs when the response arrives, and
        ''' Endfensavo_delete_tool_machine_property must then receive this IAsyncResult to get the
        ''' outcome.
        ''' </summary>
        Public Function Beginfensavo_delete_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string makes BeginInvoke reuse the attribute metadata of the blocking
            ' fensavo_delete_tool_machine_property method.
            Return Me.BeginInvoke("fensavo_delete_tool_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks if the call has not finished yet. It rethrows any transport or SOAP
        ''' error from the request, so wrap it in exception handling just as you would the blocking
        ''' call.
        ''' </summary>
        Public Function Endfensavo_delete_tool_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke returns the same results array that Invoke would have returned for this
            ' request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the userState. Completed handlers then see Nothing in
        ''' UserState and cannot tell which pending delete call finished.
        ''' </summary>
        Public Overloads Sub fensavo_delete_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_tool_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' This call returns at once. The outcome arrives only through the
        ''' fensavo_delete_tool_machine_propertyCompleted event. A non-Nothing userState should be
        ''' unique among pending calls, because the base class keys pending async calls and
        ''' CancelAsync on it.
        ''' </summary>
        Public Overloads Sub fensavo_delete_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate field is filled on first use and reused afterwards, so every later
            ' async call shares one SendOrPostCallback that points at the private handler below.
            If (Me.fensavo_delete_tool_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_tool_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_tool_machine_propertyOperationCompleted
            End If
            ' The stored delegate is what InvokeAsync calls on completion. If this field were left
            ' Nothing, the Completed event would never be raised.
            Me.InvokeAsync("fensavo_delete_tool_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_tool_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler converts the raw completion arguments into the operation-specific args
        ''' type. Subscribers can then read the Boolean result and do not need to touch the results
        ''' array.
        ''' </summary>
        Private Sub Onfensavo_delete_tool_machine_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_tool_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed on whole, and the typed args class reads the return
                ' value from it.
                RaiseEvent fensavo_delete_tool_machine_propertyCompleted(Me, New fensavo_delete_tool_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a read operation. Its reply is an ADO.NET DataSet that the XML serializer
        ''' rebuilds from the response body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_available_property_tool_machines", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_property_tool_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer) As System.Data.DataSet
            ' A single Integer, machine_tool_property_record_link, follows the two company values
            ' and selects which set of available tool machines the service returns.
            Dim results() As Object = Me.Invoke("fensavo_get_available_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link})
            ' The cast to DataSet works because the serializer builds results(0) from the DataSet
            ' return type declared on this method.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The callback runs on a thread-pool thread, not on the caller's synchronization context.
        ''' UI code handling it must marshal back to its own thread itself.
        ''' </summary>
        Public Function Beginfensavo_get_available_property_tool_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pass the returned IAsyncResult to Endfensavo_get_available_property_tool_machines,
            ' not to any other End method.
            Return Me.BeginInvoke("fensavo_get_available_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks until the response arrives and throws any error that BeginInvoke's
        ''' request met.
        ''' </summary>
        Public Function Endfensavo_get_available_property_tool_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards with Nothing as the userState, so a later CancelAsync cannot
        ''' target this call by a state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_property_tool_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer)
            Me.fensavo_get_available_property_tool_machinesAsync(company_id, company_key, machine_tool_property_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through fensavo_get_available_property_tool_machinesCompleted,
        ''' and only if a handler is attached when the response arrives.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_property_tool_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer, ByVal userState As Object)
            ' The completion delegate is created lazily once and then reused for every later call
            ' of this operation.
            If (Me.fensavo_get_available_property_tool_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_property_tool_machinesOperationCompleted = AddressOf Me.Onfensavo_get_available_property_tool_machinesOperationCompleted
            End If
            ' The argument array built here mirrors the one in the blocking method. If a parameter
            ' is added, it must be added to the blocking call, the Begin call and this call alike.
            Me.InvokeAsync("fensavo_get_available_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link}, Me.fensavo_get_available_property_tool_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler for the available-tool-machines query follows the same pattern
        ''' as the other operations in this class.
        ''' </summary>
        Private Sub Onfensavo_get_available_property_tool_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_available_property_tool_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside Results until a subscriber reads it through the typed
                ' args.
                RaiseEvent fensavo_get_available_property_tool_machinesCompleted(Me, New fensavo_get_available_property_tool_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the same arguments as the available-tool-machines query but is a
        ''' separate service operation, with its own SOAPAction and its own response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_selected_property_tool_machines", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_property_tool_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer) As System.Data.DataSet
            ' As with the available query, machine_tool_property_record_link is the only filter
            ' besides the company values.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link})
            ' The deserialized DataSet is returned as is. Any tables or rows it holds are whatever
            ' the service put in the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pair the returned IAsyncResult with Endfensavo_get_selected_property_tool_machines only,
        ''' because EndInvoke returns the results of whichever request the handle belongs to.
        ''' </summary>
        Public Function Beginfensavo_get_selected_property_tool_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke gives back the results array, and index 0 holds the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_selected_property_tool_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a Nothing userState to the overload that takes a state
        ''' object.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_property_tool_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer)
            Me.fensavo_get_selected_property_tool_machinesAsync(company_id, company_key, machine_tool_property_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState lets one Completed handler tell apart several outstanding
        ''' selected-machines queries.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_property_tool_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_tool_property_record_link As Integer, ByVal userState As Object)
            ' The OperationCompleted field for this operation is filled on first use, separately
            ' from the fields of the other operations.
            If (Me.fensavo_get_selected_property_tool_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_property_tool_machinesOperationCompleted = AddressOf Me.Onfensavo_get_selected_property_tool_machinesOperationCompleted
            End If
            ' The operation name string here must match the blocking method's name, or InvokeAsync
            ' cannot find its metadata.
            Me.InvokeAsync("fensavo_get_selected_property_tool_machines", New Object() {company_id, company_key, machine_tool_property_record_link}, Me.fensavo_get_selected_property_tool_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler runs on the captured synchronization context and raises the Completed event
        ''' of the selected-machines query.
        ''' </summary>
        Private Sub Onfensavo_get_selected_property_tool_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_selected_property_tool_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_selected_property_tool_machinesCompleted(Me, New fensavo_get_selected_property_tool_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four arguments go into the wrapped request: the two company values, a string machine_id
        ''' and an Integer property_record_link.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_tool_setting_tool_machine_property", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_setting_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer) As Boolean
            ' The Boolean reply is the service's own success flag. Transport or SOAP failures are
            ' thrown as exceptions before any value is returned.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_setting_tool_machine_property", New Object() {company_id, company_key, machine_id, property_record_link})
            ' There are no ByRef parameters, so index 0 holds the only value in the results array.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Here the callback and asyncState come after the four operation arguments and are not
        ''' sent to the service.
        ''' </summary>
        Public Function Beginfensavo_create_tool_setting_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_tool_setting_tool_machine_property", New Object() {company_id, company_key, machine_id, property_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this exactly once with the handle from
        ''' Beginfensavo_create_tool_setting_tool_machine_property to collect the Boolean or the
        ''' exception.
        ''' </summary>
        Public Function Endfensavo_create_tool_setting_tool_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload forwards all four operation arguments plus a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_setting_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer)
            Me.fensavo_create_tool_setting_tool_machine_propertyAsync(company_id, company_key, machine_id, property_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState never goes over the wire. It only comes back in the Completed event args
        ''' to identify the call.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_setting_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal userState As Object)
            ' The completion callback is created once per proxy instance and kept in this
            ' operation's own field.
            If (Me.fensavo_create_tool_setting_tool_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_tool_setting_tool_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_create_tool_setting_tool_machine_propertyOperationCompleted
            End If
            ' The same four-element array as the blocking call is built, in the same order.
            Me.InvokeAsync("fensavo_create_tool_setting_tool_machine_property", New Object() {company_id, company_key, machine_id, property_record_link}, Me.fensavo_create_tool_setting_tool_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises fensavo_create_tool_setting_tool_machine_propertyCompleted for a
        ''' finished async create call.
        ''' </summary>
        Private Sub Onfensavo_create_tool_setting_tool_machine_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_tool_setting_tool_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied as they are, so subscribers must check them
                ' before reading the Boolean result.
                RaiseEvent fensavo_create_tool_setting_tool_machine_propertyCompleted(Me, New fensavo_create_tool_setting_tool_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both this operation and fensavo_delete_tool_machine_property take a record_no. They are
        ''' separate service operations, so pass each one the record_no that belongs to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_tool_setting_tool_machine_property", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_tool_setting_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Three arguments are sent, in the same shape as fensavo_delete_tool_machine_property,
            ' but under a different operation name and SOAPAction.
            Dim results() As Object = Me.Invoke("fensavo_delete_tool_setting_tool_machine_property", New Object() {company_id, company_key, record_no})
            ' The success flag is read from index 0 of the results array.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The record_no travels inside the array, while callback and asyncState stay on the
        ''' client.
        ''' </summary>
        Public Function Beginfensavo_delete_tool_setting_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_tool_setting_tool_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks until the delete response arrives and rethrows any failure from the
        ''' request.
        ''' </summary>
        Public Function Endfensavo_delete_tool_setting_tool_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_delete_tool_setting_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_tool_setting_tool_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion of this delete is reported through
        ''' fensavo_delete_tool_setting_tool_machine_propertyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_tool_setting_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The field is filled lazily, as for every other operation in this class.
            If (Me.fensavo_delete_tool_setting_tool_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_tool_setting_tool_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_tool_setting_tool_machine_propertyOperationCompleted
            End If
            ' The operation name string and the argument order must stay in step with the blocking
            ' method.
            Me.InvokeAsync("fensavo_delete_tool_setting_tool_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_tool_setting_tool_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler converts the completion arguments and raises the typed event when a handler
        ''' is attached.
        ''' </summary>
        Private Sub Onfensavo_delete_tool_setting_tool_machine_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_tool_setting_tool_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_tool_setting_tool_machine_propertyCompleted(Me, New fensavo_delete_tool_setting_tool_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The &amp; _ only splits the string literal across source lines. The compiler joins it
        ''' into one constant whose last segment is the full operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_machine_machine_property_16_1" & _ 
            "_107", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_machine_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
            ' This is the largest request: ten values in declared order. Swapping two of the
            ' Integer parameters, such as data_source and view_order, still compiles but sends
            ' each value under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_machine_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
            ' The Boolean returned by the service is read from index 0 of the results array.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The ten operation values are followed by the callback and asyncState, which BeginInvoke
        ''' keeps locally.
        ''' </summary>
        Public Function Beginfensavo_update_machine_machine_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_machine_machine_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the handle from Beginfensavo_update_machine_machine_property_16_1_107. This
        ''' method blocks and rethrows errors just as the blocking update does.
        ''' </summary>
        Public Function Endfensavo_update_machine_machine_property_16_1_107(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload forwards the ten values and a Nothing userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_update_machine_machine_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
            Me.fensavo_update_machine_machine_property_16_1_107Async(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' This call returns immediately. Completion goes through the lazily created callback to
        ''' fensavo_update_machine_machine_property_16_1_107Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_machine_machine_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_machine_machine_property_16_1_107OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_machine_property_16_1_107OperationCompleted = AddressOf Me.Onfensavo_update_machine_machine_property_16_1_107OperationCompleted
            End If
            ' This array must list the same ten values in the same order as the blocking and Begin
            ' versions. All three versions are separate lists, so a change has to be made in all
            ' of them.
            Me.InvokeAsync("fensavo_update_machine_machine_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_update_machine_machine_property_16_1_107OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises the update's Completed event once the response arrives or the call
        ''' fails.
        ''' </summary>
        Private Sub Onfensavo_update_machine_machine_property_16_1_107OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_machine_machine_property_16_1_107CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_machine_machine_property_16_1_107Completed(Me, New fensavo_update_machine_machine_property_16_1_107CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with the update operation, the SOAPAction literal is split over two lines and joined
        ''' at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_available_machine_machine_propertie" & _ 
            "s", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_machine_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer) As System.Data.DataSet
            ' The query is scoped by machine_id and group_record_link, so it takes four arguments
            ' in total.
            Dim results() As Object = Me.Invoke("fensavo_get_available_machine_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link})
            ' The DataSet rebuilt from the response is returned directly.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This Begin method uses the same name string, so the request has the same shape as the
        ''' blocking query.
        ''' </summary>
        Public Function Beginfensavo_get_available_machine_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_available_machine_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke returns the results array, and index 0 is cast to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_available_machine_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer)
            Me.fensavo_get_available_machine_machine_propertiesAsync(company_id, company_key, machine_id, group_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered through
        ''' fensavo_get_available_machine_machine_propertiesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_available_machine_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_machine_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_machine_machine_propertiesOperationCompleted
            End If
            ' The four-element array here matches the blocking query's argument order.
            Me.InvokeAsync("fensavo_get_available_machine_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, Me.fensavo_get_available_machine_machine_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises the typed Completed event for the available-properties query.
        ''' </summary>
        Private Sub Onfensavo_get_available_machine_machine_propertiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_available_machine_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_available_machine_machine_propertiesCompleted(Me, New fensavo_get_available_machine_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the available query, this operation takes no group link, only the company values
        ''' and machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_selected_machine_machine_propertie" & _ 
            "s", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_machine_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' This request sends three elements: company_id, company_key and machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_machine_machine_properties", New Object() {company_id, company_key, machine_id})
            ' The returned DataSet comes straight from deserializing the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The handle returned here belongs to this query and must go to its own End method.
        ''' </summary>
        Public Function Beginfensavo_get_selected_machine_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_machine_machine_properties", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks until done and rethrows any failure from the request.
        ''' </summary>
        Public Function Endfensavo_get_selected_machine_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_selected_machine_machine_propertiesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome arrives through fensavo_get_selected_machine_machine_propertiesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_selected_machine_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_machine_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_machine_machine_propertiesOperationCompleted
            End If
            ' The same three arguments as the blocking call are sent, in the same order.
            Me.InvokeAsync("fensavo_get_selected_machine_machine_properties", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_selected_machine_machine_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises the typed event for the selected-properties query when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_selected_machine_machine_propertiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_selected_machine_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_selected_machine_machine_propertiesCompleted(Me, New fensavo_get_selected_machine_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes five arguments: machine_id plus two Integer links,
        ''' property_record_link and then property_opc_record_link.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_machine_machine_setting_machine_" & _ 
            "property", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_machine_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer) As Boolean
            ' The two Integer links are easy to swap by mistake, and the compiler would not catch
            ' it. The order here fixes which element each value fills.
            Dim results() As Object = Me.Invoke("fensavo_create_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link})
            ' The service's Boolean is read from index 0 of the results array.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The five operation values are followed by the callback and asyncState, neither of which
        ''' is sent.
        ''' </summary>
        Public Function Beginfensavo_create_machine_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks and rethrows any error from the matching Begin call's request.
        ''' </summary>
        Public Function Endfensavo_create_machine_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload forwards the five values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_machine_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer)
            Me.fensavo_create_machine_machine_setting_machine_propertyAsync(company_id, company_key, machine_id, property_record_link, property_opc_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through
        ''' fensavo_create_machine_machine_setting_machine_propertyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_create_machine_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_create_machine_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_machine_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_create_machine_machine_setting_machine_propertyOperationCompleted
            End If
            ' The five-element array must stay identical in order to the blocking version.
            Me.InvokeAsync("fensavo_create_machine_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, Me.fensavo_create_machine_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises the create operation's Completed event with the copied results and
        ''' status.
        ''' </summary>
        Private Sub Onfensavo_create_machine_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_machine_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_machine_machine_setting_machine_propertyCompleted(Me, New fensavo_create_machine_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This delete takes the same three arguments as the other deletes but targets its own
        ''' service operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_machine_machine_setting_machine_p" & _ 
            "roperty", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' The record_no is the only record selector sent with the company values.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_machine_setting_machine_property", New Object() {company_id, company_key, record_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' BeginInvoke returns at once, and the outcome is collected by
        ''' Endfensavo_delete_machine_machine_setting_machine_property.
        ''' </summary>
        Public Function Beginfensavo_delete_machine_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_machine_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method blocks until the response arrives and throws any transport or SOAP error.
        ''' </summary>
        Public Function Endfensavo_delete_machine_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the userState to the four-argument overload of the same
        ''' name, so the call cannot be singled out later by a state object.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_machine_machine_setting_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
    End Class
    
End Namespace
