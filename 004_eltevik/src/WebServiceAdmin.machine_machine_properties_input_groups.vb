' Sends create, read, update and delete requests for machine properties, their units and linked
' machines, and setting input groups to a remote SOAP service, through the SoapHttpClientProtocol
' base class. Most operations come in four forms: a blocking call, a Begin/End pair on the
' IAsyncResult pattern, an event-based Async pair of overloads, and a private handler that turns
' completion into a public Completed event. Each Async form shares two pieces of instance state: a
' callback delegate field filled on first use, and the event's backing field. An End call needs
' the IAsyncResult from its own Begin, and Async results reach only handlers subscribed before
' completion.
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
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_machine_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is built only on the first Async call for this operation and
            ' then kept in the field, so every later call on this instance reuses the same
            ' delegate instead of allocating a new one.
            If (Me.fensavo_delete_machine_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                ' The delegate points at the private handler below, which is the only place that
                ' turns the base class's completion into the public event for this operation.
                Me.fensavo_delete_machine_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_machine_machine_setting_machine_propertyOperationCompleted
            End If
            ' InvokeAsync returns at once without a value. The result comes back only through the
            ' Completed event, carrying the same userState so a handler can tell which of several
            ' pending calls finished. The userState is also the key that CancelAsync takes to
            ' cancel one pending call.
            Me.InvokeAsync("fensavo_delete_machine_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once per InvokeAsync, on success, on a server fault or after
        ''' cancellation. arg is always the InvokeCompletedEventArgs the base class built for that
        ''' call.
        ''' </summary>
        Private Sub Onfensavo_delete_machine_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the hidden backing field Visual Basic creates for the
            ' Completed event. It is Nothing when no handler is attached, and then the result,
            ' including any error, is dropped without notice.
            If (Not (Me.fensavo_delete_machine_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only offers Object, even
                ' though the base class always passes InvokeCompletedEventArgs here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array, the Error, the Cancelled flag and the UserState are all
                ' passed on. A handler should check Error and Cancelled before it reads the
                ' result, since Results may not hold a value then.
                RaiseEvent fensavo_delete_machine_machine_setting_machine_propertyCompleted(Me, New fensavo_delete_machine_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_machine_machine_setting_machine_propert"& _ 
            "y_16_1_121", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_machine_setting_machine_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String) As Boolean
            ' Invoke blocks until the reply arrives. The string must match the name of the
            ' attributed method, because the base class finds the parameter layout and SOAP action
            ' from that method. The array is serialized by position, so its order must follow the
            ' parameter list. The DataSet travels as XML together with its schema.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_machine_setting_machine_property_16_1_121", New Object() {company_id, company_key, data, employee})
            ' The reply's return value sits in results(0). CType turns it into a Boolean; a
            ' Nothing would become False, which looks the same as a refusal from the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_machine_setting_machine_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the same request and returns at once. The callback runs when the
            ' reply arrives, and asyncState can then be read back from the IAsyncResult's
            ' AsyncState.
            Return Me.BeginInvoke("fensavo_update_machine_machine_setting_machine_property_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_machine_setting_machine_property_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the call is still running. It must receive the IAsyncResult from
            ' the matching Begin method, and it rethrows any error from the call here instead of
            ' in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the Boolean is the first entry of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String)
            ' Passing Nothing as userState means this call cannot later be singled out, either in
            ' the Completed handler or by CancelAsync.
            Me.fensavo_update_machine_machine_setting_machine_property_16_1_121Async(company_id, company_key, data, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal userState As Object)
            ' Lazy set-up, as for the other operations: the handler delegate is created once per
            ' client instance.
            If (Me.fensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted
            End If
            ' The four arguments go in the same order as for the blocking call. The completion
            ' arrives later through the handler set above.
            Me.InvokeAsync("fensavo_update_machine_machine_setting_machine_property_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the update finishes, fails or is cancelled, and forwards the outcome to the
        ''' update's own Completed event.
        ''' </summary>
        Private Sub Onfensavo_update_machine_machine_setting_machine_property_16_1_121OperationCompleted(ByVal arg As Object)
            ' With no subscriber the update still reaches the server, but its Boolean reply is
            ' lost.
            If (Not (Me.fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args class gets the raw Results array and reads the Boolean from it.
                ' Error and Cancelled must be checked first.
                RaiseEvent fensavo_update_machine_machine_setting_machine_property_16_1_121Completed(Me, New fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_delete_machine_machine_property", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Deletes by record_no alone. A server-side fault comes back as an exception from
            ' Invoke, while a refused delete comes back as a False result.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_machine_property", New Object() {company_id, company_key, record_no})
            ' Nothing in the reply would turn into False here, just like an explicit refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_machine_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three arguments as the blocking delete. callback and asyncState belong to the
            ' IAsyncResult pattern and are not sent to the server.
            Return Me.BeginInvoke("fensavo_delete_machine_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_machine_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must get the IAsyncResult from Beginfensavo_delete_machine_machine_property, not
            ' from another Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_machine_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Convenience overload that forwards with a Nothing userState.
            Me.fensavo_delete_machine_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_machine_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate field is checked before use, so the first Async call on an instance
            ' sets it and later calls skip the assignment.
            If (Me.fensavo_delete_machine_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_machine_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_machine_machine_propertyOperationCompleted
            End If
            ' The result is reported only through
            ' fensavo_delete_machine_machine_propertyCompleted, together with the userState given
            ' here.
            Me.InvokeAsync("fensavo_delete_machine_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_machine_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the property delete. It runs whether the call succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_delete_machine_machine_propertyOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when nobody listens, so subscribe before calling the Async
            ' method.
            If (Not (Me.fensavo_delete_machine_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so the handler decides how to treat
                ' a failed delete.
                RaiseEvent fensavo_delete_machine_machine_propertyCompleted(Me, New fensavo_delete_machine_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_machine_machine_property_units", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_machine_property_units(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Needs only the company credentials. The reply is a DataSet that can feed a list of
            ' units.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_machine_property_units", New Object() {company_id, company_key})
            ' Any object in results(0) is cast to DataSet. A Nothing reply stays Nothing, so
            ' callers should check for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_machine_property_units(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two arguments as the blocking call. The request goes out right away and the
            ' reply is collected through the matching End method.
            Return Me.BeginInvoke("fensavo_get_machine_machine_property_units", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_machine_property_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply if needed, and throws any error the call produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking form: results(0) becomes a DataSet or stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_machine_property_unitsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState, so concurrent calls through this overload can
            ' only be told apart by the order their events arrive.
            Me.fensavo_get_machine_machine_property_unitsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_machine_property_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' First-use creation of the callback for the units query. The field persists for the
            ' life of the client.
            If (Me.fensavo_get_machine_machine_property_unitsOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_machine_property_unitsOperationCompleted = AddressOf Me.Onfensavo_get_machine_machine_property_unitsOperationCompleted
            End If
            ' Only two values are sent. The DataSet comes back later in the Completed event args.
            Me.InvokeAsync("fensavo_get_machine_machine_property_units", New Object() {company_id, company_key}, Me.fensavo_get_machine_machine_property_unitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the units query's completion to its public event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_machine_property_unitsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the DataSet is discarded.
            If (Not (Me.fensavo_get_machine_machine_property_unitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap Results, so the DataSet is read there, after checking Error
                ' and Cancelled.
                RaiseEvent fensavo_get_machine_machine_property_unitsCompleted(Me, New fensavo_get_machine_machine_property_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_available_property_machine_machines", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_property_machine_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer) As System.Data.DataSet
            ' This takes the same argument as fensavo_get_selected_property_machine_machines and
            ' returns the same type. Only the operation name tells the two apart, so swapping the
            ' strings would quietly return the other set.
            Dim results() As Object = Me.Invoke("fensavo_get_available_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link})
            ' If the reply carries no DataSet, the result is Nothing, and callers should check for
            ' that before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_available_property_machine_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record link goes third in the array, after the credentials, matching the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_available_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_available_property_machine_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Needs the IAsyncResult from Beginfensavo_get_available_property_machine_machines.
            ' Errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_property_machine_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer)
            ' Nothing is used as userState here, so this call cannot be cancelled on its own
            ' through CancelAsync.
            Me.fensavo_get_available_property_machine_machinesAsync(company_id, company_key, machine_machine_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_property_machine_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer, ByVal userState As Object)
            ' The delegate is set lazily, as for every Async operation in this class.
            If (Me.fensavo_get_available_property_machine_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_property_machine_machinesOperationCompleted = AddressOf Me.Onfensavo_get_available_property_machine_machinesOperationCompleted
            End If
            ' Same three values as the blocking call. The reply arrives through the Completed
            ' event.
            Me.InvokeAsync("fensavo_get_available_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link}, Me.fensavo_get_available_property_machine_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the available-machines query.
        ''' </summary>
        Private Sub Onfensavo_get_available_property_machine_machinesOperationCompleted(ByVal arg As Object)
            ' The result is dropped when the Completed event has no handler.
            If (Not (Me.fensavo_get_available_property_machine_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler gets the DataSet from these args only after checking that Error is
                ' Nothing and Cancelled is False.
                RaiseEvent fensavo_get_available_property_machine_machinesCompleted(Me, New fensavo_get_available_property_machine_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_selected_property_machine_machines", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_property_machine_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer) As System.Data.DataSet
            ' Same signature as the available-machines query but a different operation name. With
            ' both lists for one record link, a caller can show the two sides of a choice.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link})
            ' A Nothing reply passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_selected_property_machine_machines(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record link is the only value besides the credentials.
            Return Me.BeginInvoke("fensavo_get_selected_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_selected_property_machine_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pair this only with Beginfensavo_get_selected_property_machine_machines. Errors from
            ' the call are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to DataSet, as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_property_machine_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_selected_property_machine_machinesAsync(company_id, company_key, machine_machine_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_property_machine_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_machine_property_record_link As Integer, ByVal userState As Object)
            ' Creates the selected-machines callback once per instance.
            If (Me.fensavo_get_selected_property_machine_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_property_machine_machinesOperationCompleted = AddressOf Me.Onfensavo_get_selected_property_machine_machinesOperationCompleted
            End If
            ' The operation name here must stay distinct from the available-machines one, since
            ' both Async calls take the same arguments and neither could otherwise be told apart.
            Me.InvokeAsync("fensavo_get_selected_property_machine_machines", New Object() {company_id, company_key, machine_machine_property_record_link}, Me.fensavo_get_selected_property_machine_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the selected-machines query.
        ''' </summary>
        Private Sub Onfensavo_get_selected_property_machine_machinesOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_get_selected_property_machine_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded with the Results array.
                RaiseEvent fensavo_get_selected_property_machine_machinesCompleted(Me, New fensavo_get_selected_property_machine_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_machine_machine_properties", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_machine_properties(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Returns the full property list for the company. The create call elsewhere in this
            ' class gives back no new record number, so rereading this list is how the new
            ' property is found.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_machine_properties", New Object() {company_id, company_key})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the credentials, then the callback and state for the IAsyncResult pattern.
            Return Me.BeginInvoke("fensavo_get_machine_machine_properties", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the list arrives, and throws any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_machine_machine_propertiesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The callback field for this operation is set once and shared by all its Async calls.
            If (Me.fensavo_get_machine_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_machine_machine_propertiesOperationCompleted
            End If
            ' The list comes back through fensavo_get_machine_machine_propertiesCompleted.
            Me.InvokeAsync("fensavo_get_machine_machine_properties", New Object() {company_id, company_key}, Me.fensavo_get_machine_machine_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the property list's completion to its event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the list is lost.
            If (Not (Me.fensavo_get_machine_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet from these args after checking Error and Cancelled.
                RaiseEvent fensavo_get_machine_machine_propertiesCompleted(Me, New fensavo_get_machine_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_machine_machine_property_16_1_107", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_machine_machine_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
            ' Create returns only a Boolean, not the new record number. To work with the new
            ' property, a caller must read the list again through
            ' fensavo_get_machine_machine_properties. All nine values are sent on every call,
            ' since no argument is optional. Their order in the array must stay as in the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_create_machine_machine_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
            ' A True or False reply is the only sign of success. Nothing would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_machine_machine_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All nine values go in the same order as in the blocking call. callback and
            ' asyncState stay local and are not sent.
            Return Me.BeginInvoke("fensavo_create_machine_machine_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_machine_machine_property_16_1_107(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must be given the IAsyncResult from the matching Begin method. Faults are rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking create.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_machine_machine_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
            ' Forwards all nine values with a Nothing userState.
            Me.fensavo_create_machine_machine_property_16_1_107Async(company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_machine_machine_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
            ' The callback for the create is built on first use and kept.
            If (Me.fensavo_create_machine_machine_property_16_1_107OperationCompleted Is Nothing) Then
                Me.fensavo_create_machine_machine_property_16_1_107OperationCompleted = AddressOf Me.Onfensavo_create_machine_machine_property_16_1_107OperationCompleted
            End If
            ' The array is the same nine values in parameter order. The Boolean reply comes only
            ' through the Completed event.
            Me.InvokeAsync("fensavo_create_machine_machine_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_create_machine_machine_property_16_1_107OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the create's completion to its public event.
        ''' </summary>
        Private Sub Onfensavo_create_machine_machine_property_16_1_107OperationCompleted(ByVal arg As Object)
            ' With no subscriber the create still runs on the server, but its result is never
            ' seen.
            If (Not (Me.fensavo_create_machine_machine_property_16_1_107CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is inside Results. Check Error and Cancelled before reading it.
                RaiseEvent fensavo_create_machine_machine_property_16_1_107Completed(Me, New fensavo_create_machine_machine_property_16_1_107CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_setting_input_groups", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_setting_input_groups(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean) As Boolean
            ' The three Boolean flags are sent exactly as passed, with no check here, so every
            ' combination, including all False, reaches the server.
            Dim results() As Object = Me.Invoke("fensavo_create_setting_input_groups", New Object() {company_id, company_key, description, input, output, machine_specific})
            ' The Boolean reply is the only outcome. No record number is returned.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_setting_input_groups(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order, followed by the callback and state that stay on
            ' the client.
            Return Me.BeginInvoke("fensavo_create_setting_input_groups", New Object() {company_id, company_key, description, input, output, machine_specific}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_setting_input_groups(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Needs the IAsyncResult from Beginfensavo_create_setting_input_groups.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking create.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean)
            ' Forwards with Nothing as userState.
            Me.fensavo_create_setting_input_groupsAsync(company_id, company_key, description, input, output, machine_specific, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean, ByVal userState As Object)
            ' Lazily created delegate, shared by every Async create of input groups on this
            ' instance.
            If (Me.fensavo_create_setting_input_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_create_setting_input_groupsOperationCompleted = AddressOf Me.Onfensavo_create_setting_input_groupsOperationCompleted
            End If
            ' Six values in parameter order, with the reply delivered through the Completed event.
            Me.InvokeAsync("fensavo_create_setting_input_groups", New Object() {company_id, company_key, description, input, output, machine_specific}, Me.fensavo_create_setting_input_groupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the input-group create's completion to its event.
        ''' </summary>
        Private Sub Onfensavo_create_setting_input_groupsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.fensavo_create_setting_input_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with Results so a handler can tell failure from a
                ' False reply.
                RaiseEvent fensavo_create_setting_input_groupsCompleted(Me, New fensavo_create_setting_input_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_setting_input_groups", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_setting_input_groups(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean) As Boolean
            ' record_no picks the group, and every other field is sent whether it changed or not.
            ' The call gives no way to leave a field out, so unchanged values must still be
            ' supplied.
            Dim results() As Object = Me.Invoke("fensavo_update_setting_input_groups", New Object() {company_id, company_key, record_no, description, input, output, machine_specific})
            ' The first reply entry is read as the success flag.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_setting_input_groups(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven values in the same order as the blocking update, then the callback and state.
            Return Me.BeginInvoke("fensavo_update_setting_input_groups", New Object() {company_id, company_key, record_no, description, input, output, machine_specific}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_setting_input_groups(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Pairs only with Beginfensavo_update_setting_input_groups, and rethrows any error
            ' from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean)
            ' Forwards with a Nothing userState.
            Me.fensavo_update_setting_input_groupsAsync(company_id, company_key, record_no, description, input, output, machine_specific, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal input As Boolean, ByVal output As Boolean, ByVal machine_specific As Boolean, ByVal userState As Object)
            ' The update's callback is created once per client instance.
            If (Me.fensavo_update_setting_input_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_update_setting_input_groupsOperationCompleted = AddressOf Me.Onfensavo_update_setting_input_groupsOperationCompleted
            End If
            ' The Boolean reply arrives only through fensavo_update_setting_input_groupsCompleted.
            Me.InvokeAsync("fensavo_update_setting_input_groups", New Object() {company_id, company_key, record_no, description, input, output, machine_specific}, Me.fensavo_update_setting_input_groupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the input-group update's completion to its event.
        ''' </summary>
        Private Sub Onfensavo_update_setting_input_groupsOperationCompleted(ByVal arg As Object)
            ' Results are dropped without a subscriber.
            If (Not (Me.fensavo_update_setting_input_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged.
                RaiseEvent fensavo_update_setting_input_groupsCompleted(Me, New fensavo_update_setting_input_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_delete_setting_input_group", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Deletes one input group by record_no. A refusal comes back as False, and a fault is
            ' thrown from Invoke.
            Dim results() As Object = Me.Invoke("fensavo_delete_setting_input_group", New Object() {company_id, company_key, record_no})
            ' Nothing in the reply would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only record_no and the credentials are sent. callback and asyncState serve the
            ' IAsyncResult pattern.
            Return Me.BeginInvoke("fensavo_delete_setting_input_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_setting_input_group(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the delete, and rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_delete_setting_input_groupAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delete's callback field is set on first use.
            If (Me.fensavo_delete_setting_input_groupOperationCompleted Is Nothing) Then
                Me.fensavo_delete_setting_input_groupOperationCompleted = AddressOf Me.Onfensavo_delete_setting_input_groupOperationCompleted
            End If
            ' Starts the delete and returns at once. The outcome is delivered through the delegate
            ' stored in the field above.
            Me.InvokeAsync("fensavo_delete_setting_input_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_setting_input_groupOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
