' Acts as a SOAP client for an admin web service that manages tool properties, property units, the
' links between properties and tools, default tool settings, and a generic JSON call that names a
' server function and passes it a payload. Most remote operations come in three shapes: a blocking
' call, a Begin/End pair, and a pair of Async overloads that finish through a private handler,
' which raises a Completed event. All shapes pass the same operation name string and the same
' argument order, so the SOAP action and namespaces declared on the attributed method of that name
' apply to each shape. Each request starts with company_id and company_key, and each reply comes
' back as an object array whose first slot is cast to Boolean or DataSet. For each operation, the
' Async shape builds a completion delegate on first use, stores it in a field and reuses it on
' later calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function Endfensavo_create_tool_property_16_1_105(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the exchange started by the matching Begin call has finished. Any
        ' SOAP fault or transport error is rethrown here, not inside the callback, so callers must
        ' wrap this call rather than the Begin call to catch server failures.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply holds one return value in slot zero. Visual Basic converts a Nothing there to
        ' False, so an empty result reads the same as an explicit False from the server.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_tool_property_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
        ' Forwards Nothing as the user state. Handlers of the Completed event therefore cannot use
        ' UserState to tell apart two create requests started this way at the same time.
        Me.fensavo_create_tool_property_16_1_105Async(company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_tool_property_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
        ' The completion delegate is created only when the field is still empty. Later calls reuse
        ' the stored delegate instead of binding a new one each time.
        If (Me.fensavo_create_tool_property_16_1_105OperationCompleted Is Nothing) Then
            Me.fensavo_create_tool_property_16_1_105OperationCompleted = AddressOf Me.Onfensavo_create_tool_property_16_1_105OperationCompleted
        End If
        ' The nine values must keep the parameter order of the SOAP method with this name, because
        ' the serializer matches them by position. Swapping view_order and data_source, for
        ' example, would send each integer under the other's element and still compile.
        Me.InvokeAsync("fensavo_create_tool_property_16_1_105", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_create_tool_property_16_1_105OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync passes control back here through the synchronization context captured when the
    ''' call started. A UI caller's handler therefore runs on its own thread and can touch controls
    ''' directly.
    ''' </summary>
    Private Sub Onfensavo_create_tool_property_16_1_105OperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached. In that case
        ' the result and any error are discarded without notice.
        If (Not (Me.fensavo_create_tool_property_16_1_105CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which holds the results
            ' array along with the error, cancel flag and user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array is passed into the event args. When Error is set or
            ' Cancelled is True, a handler has to check those before it reads a result.
            RaiseEvent fensavo_create_tool_property_16_1_105Completed(Me, New fensavo_create_tool_property_16_1_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_tool_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal group_record_link As Integer) As System.Data.DataSet
        ' The call blocks the calling thread for the full round trip. A server fault is raised as
        ' a SoapException, so no DataSet is returned on failure. The four values go out in the
        ' order company_id, company_key, tool_id, group_record_link.
        Dim results() As Object = Me.Invoke("fensavo_get_available_tool_properties", New Object() {company_id, company_key, tool_id, group_record_link})
        ' Slot zero is the only value in the reply. A reply that carries no DataSet element comes
        ' back as Nothing rather than as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns as soon as the request is under way. Because the callback is not marshalled to
        ' the caller's synchronization context, it must not touch UI controls directly.
        Return Me.BeginInvoke("fensavo_get_available_tool_properties", New Object() {company_id, company_key, tool_id, group_record_link}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_tool_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Faults from the server surface here, at the point where the caller collects the reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same slot-zero cast as the blocking form, so a missing element again gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal group_record_link As Integer)
        ' Gives up the per-call user state, so this overload suits a caller that has only one
        ' pending request for available properties.
        Me.fensavo_get_available_tool_propertiesAsync(company_id, company_key, tool_id, group_record_link, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal group_record_link As Integer, ByVal userState As Object)
        ' Lazy setup of the completion delegate. It is shared by every Async request for this
        ' operation on this proxy instance.
        If (Me.fensavo_get_available_tool_propertiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_tool_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_tool_propertiesOperationCompleted
        End If
        ' The argument order matches the blocking form. group_record_link travels as an integer
        ' element after tool_id.
        Me.InvokeAsync("fensavo_get_available_tool_properties", New Object() {company_id, company_key, tool_id, group_record_link}, Me.fensavo_get_available_tool_propertiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called once for each completed Async request for available properties, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_available_tool_propertiesOperationCompleted(ByVal arg As Object)
        ' No handler means no event, and the DataSet that was fetched is lost.
        If (Not (Me.fensavo_get_available_tool_propertiesCompletedEvent) Is Nothing) Then
            ' The cast relies on the state object from InvokeAsync. Invoking this handler directly
            ' with another type would throw an InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array, error, cancel flag and user state are copied into the operation's
            ' own event args type.
            RaiseEvent fensavo_get_available_tool_propertiesCompleted(Me, New fensavo_get_available_tool_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_tool_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
        ' Only three values are sent. Unlike the available-properties call, no group link narrows
        ' the request.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_tool_properties", New Object() {company_id, company_key, tool_id})
        ' Any reply without a DataSet in slot zero yields Nothing, so callers should test for
        ' Nothing before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_selected_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_get_selected_tool_properties to receive the DataSet or the fault.
        Return Me.BeginInvoke("fensavo_get_selected_tool_properties", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_selected_tool_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the asynchronous exchange for selected properties.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is taken from slot zero, just as in the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
        ' Uses Nothing as the user state. The two-overload pattern lets callers skip the state
        ' argument when they need none.
        Me.fensavo_get_selected_tool_propertiesAsync(company_id, company_key, tool_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
        ' The handler field stays Nothing until the first Async request for selected properties.
        If (Me.fensavo_get_selected_tool_propertiesOperationCompleted Is Nothing) Then
            ' AddressOf binds the private completion method to this proxy instance, so events are
            ' raised on the same object that started the call.
            Me.fensavo_get_selected_tool_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_tool_propertiesOperationCompleted
        End If
        ' Sends the same three values as the blocking call and passes the cached delegate and the
        ' caller's state along.
        Me.InvokeAsync("fensavo_get_selected_tool_properties", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_selected_tool_propertiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion path for selected properties. It runs through the captured synchronization
    ''' context.
    ''' </summary>
    Private Sub Onfensavo_get_selected_tool_propertiesOperationCompleted(ByVal arg As Object)
        ' Skips the event when nothing is subscribed, which also hides any error from the request.
        If (Not (Me.fensavo_get_selected_tool_propertiesCompletedEvent) Is Nothing) Then
            ' Converts the untyped state back to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework args in the operation-specific event args type before raising
            ' the event.
            RaiseEvent fensavo_get_selected_tool_propertiesCompleted(Me, New fensavo_get_selected_tool_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_tool_setting_tool_property", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' record_no is an integer key sent as the third element. The method either returns a
        ' Boolean or throws on a fault.
        Dim results() As Object = Me.Invoke("fensavo_delete_tool_setting_tool_property", New Object() {company_id, company_key, record_no})
        ' A Nothing in slot zero converts to False, the same as a server reply of False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must be completed with Endfensavo_delete_tool_setting_tool_property.
        Return Me.BeginInvoke("fensavo_delete_tool_setting_tool_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_tool_setting_tool_property(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks, if needed, until the delete request has finished, and raises any fault it
        ' produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean conversion as the blocking delete.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Starts the delete with no user state, so the Completed handler receives Nothing in
        ' UserState.
        Me.fensavo_delete_tool_setting_tool_propertyAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Creates the delete completion delegate once per proxy instance.
        If (Me.fensavo_delete_tool_setting_tool_propertyOperationCompleted Is Nothing) Then
            ' Binds the delegate that carries the delete outcome back to the event.
            Me.fensavo_delete_tool_setting_tool_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_tool_setting_tool_propertyOperationCompleted
        End If
        ' Sends company_id, company_key and record_no in that order, the same as the blocking
        ' delete.
        Me.InvokeAsync("fensavo_delete_tool_setting_tool_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_tool_setting_tool_propertyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished delete request from InvokeAsync.
    ''' </summary>
    Private Sub Onfensavo_delete_tool_setting_tool_propertyOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached, so an unobserved delete gives no sign
        ' of failure.
        If (Not (Me.fensavo_delete_tool_setting_tool_propertyCompletedEvent) Is Nothing) Then
            ' Recovers the framework's completion args from the untyped argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the Boolean result, still boxed in the array, through to subscribers.
            RaiseEvent fensavo_delete_tool_setting_tool_propertyCompleted(Me, New fensavo_delete_tool_setting_tool_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_tool_setting_tool_property_16_1_121", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_tool_setting_tool_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String) As Boolean
        ' The DataSet is serialized into the SOAP body along with company_id, company_key and
        ' employee. Large DataSets make the request larger and the round trip longer.
        Dim results() As Object = Me.Invoke("fensavo_update_tool_setting_tool_property_16_1_121", New Object() {company_id, company_key, data, employee})
        ' The server's Boolean reply is read from slot zero, and a missing value converts to
        ' False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_tool_setting_tool_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The data DataSet is captured in the argument array when this call is made. Changing it
        ' before End is called should be avoided, because serialization may still be in progress.
        Return Me.BeginInvoke("fensavo_update_tool_setting_tool_property_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_tool_setting_tool_property_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Collects the update's reply and rethrows any fault raised by the server.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts slot zero to Boolean, so Nothing gives False here as well.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_tool_setting_tool_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String)
        ' Passes Nothing as the state, so concurrent updates cannot be matched to their
        ' completions through UserState.
        Me.fensavo_update_tool_setting_tool_property_16_1_121Async(company_id, company_key, data, employee, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_tool_setting_tool_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal userState As Object)
        ' The update's completion delegate is created on first use.
        If (Me.fensavo_update_tool_setting_tool_property_16_1_121OperationCompleted Is Nothing) Then
            ' Binds the private handler that raises the update's Completed event.
            Me.fensavo_update_tool_setting_tool_property_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_tool_setting_tool_property_16_1_121OperationCompleted
        End If
        ' Keeps the blocking call's order of company_id, company_key, data, employee, because the
        ' serializer maps the values by position.
        Me.InvokeAsync("fensavo_update_tool_setting_tool_property_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_tool_setting_tool_property_16_1_121OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the Async update.
    ''' </summary>
    Private Sub Onfensavo_update_tool_setting_tool_property_16_1_121OperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the update's result and any error are dropped.
        If (Not (Me.fensavo_update_tool_setting_tool_property_16_1_121CompletedEvent) Is Nothing) Then
            ' Casts the untyped argument back to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the results, error, cancel flag and state into the update's event args.
            RaiseEvent fensavo_update_tool_setting_tool_property_16_1_121Completed(Me, New fensavo_update_tool_setting_tool_property_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_tool_property", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' The request has the same shape as the tool-setting delete, company_id, company_key and
        ' an integer record_no, so only the operation name string decides which record type is
        ' deleted.
        Dim results() As Object = Me.Invoke("fensavo_delete_tool_property", New Object() {company_id, company_key, record_no})
        ' A missing Boolean converts to False, the same as an explicit False reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_delete_tool_property.
        Return Me.BeginInvoke("fensavo_delete_tool_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_tool_property(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any fault from the asynchronous property delete.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot zero is cast to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Starts the property delete with Nothing as the user state.
        Me.fensavo_delete_tool_propertyAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' The property delete has its own cached delegate, separate from the tool-setting delete's
        ' field.
        If (Me.fensavo_delete_tool_propertyOperationCompleted Is Nothing) Then
            ' Binds the property delete's private completion handler.
            Me.fensavo_delete_tool_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_tool_propertyOperationCompleted
        End If
        ' The operation name string here must stay distinct from the tool-setting delete's,
        ' because both send identical argument arrays.
        Me.InvokeAsync("fensavo_delete_tool_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_tool_propertyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion of an Async property delete.
    ''' </summary>
    Private Sub Onfensavo_delete_tool_propertyOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.fensavo_delete_tool_propertyCompletedEvent) Is Nothing) Then
            ' Casts the untyped state to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome of the property delete to subscribers.
            RaiseEvent fensavo_delete_tool_propertyCompleted(Me, New fensavo_delete_tool_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_tool_property_units", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_tool_property_units(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the two company values, so the units list depends on no tool or property.
        Dim results() As Object = Me.Invoke("fensavo_get_tool_property_units", New Object() {company_id, company_key})
        ' Returns the DataSet from slot zero, or Nothing when the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_tool_property_units(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_get_tool_property_units.
        Return Me.BeginInvoke("fensavo_get_tool_property_units", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_tool_property_units(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the asynchronous units request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking units call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_tool_property_unitsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Sends the units request with no user state.
        Me.fensavo_get_tool_property_unitsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_tool_property_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the delegate for the units request the first time it is needed.
        If (Me.fensavo_get_tool_property_unitsOperationCompleted Is Nothing) Then
            ' Binds the units request's private completion handler.
            Me.fensavo_get_tool_property_unitsOperationCompleted = AddressOf Me.Onfensavo_get_tool_property_unitsOperationCompleted
        End If
        ' Two-element argument array, matching the blocking units call.
        Me.InvokeAsync("fensavo_get_tool_property_units", New Object() {company_id, company_key}, Me.fensavo_get_tool_property_unitsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the units request.
    ''' </summary>
    Private Sub Onfensavo_get_tool_property_unitsOperationCompleted(ByVal arg As Object)
        ' No subscriber means the units DataSet is discarded.
        If (Not (Me.fensavo_get_tool_property_unitsCompletedEvent) Is Nothing) Then
            ' Recovers the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the units result array to subscribers through the operation's own event args
            ' type.
            RaiseEvent fensavo_get_tool_property_unitsCompleted(Me, New fensavo_get_tool_property_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_property_tools", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer) As System.Data.DataSet
        ' Shares its parameter list with fensavo_get_selected_property_tools. Only the operation
        ' name tells the two apart, so the strings must not be swapped.
        Dim results() As Object = Me.Invoke("fensavo_get_available_property_tools", New Object() {company_id, company_key, tool_property_record_link})
        ' The DataSet cast on slot zero gives Nothing when the reply omits the element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_get_available_property_tools.
        Return Me.BeginInvoke("fensavo_get_available_property_tools", New Object() {company_id, company_key, tool_property_record_link}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_property_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Faults from the asynchronous request for available tools surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot zero is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer)
        ' Uses Nothing as the state, like the other short Async overloads.
        Me.fensavo_get_available_property_toolsAsync(company_id, company_key, tool_property_record_link, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer, ByVal userState As Object)
        ' A separate cached delegate is kept for available tools, so its completions do not mix
        ' with those for selected tools.
        If (Me.fensavo_get_available_property_toolsOperationCompleted Is Nothing) Then
            ' Binds the completion handler for available tools.
            Me.fensavo_get_available_property_toolsOperationCompleted = AddressOf Me.Onfensavo_get_available_property_toolsOperationCompleted
        End If
        ' Integer tool_property_record_link is sent third, after the two company values.
        Me.InvokeAsync("fensavo_get_available_property_tools", New Object() {company_id, company_key, tool_property_record_link}, Me.fensavo_get_available_property_toolsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the Async request for available tools completes.
    ''' </summary>
    Private Sub Onfensavo_get_available_property_toolsOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.fensavo_get_available_property_toolsCompletedEvent) Is Nothing) Then
            ' Casts the untyped argument to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the result of the available-tools request on to subscribers.
            RaiseEvent fensavo_get_available_property_toolsCompleted(Me, New fensavo_get_available_property_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_property_tools", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer) As System.Data.DataSet
        ' Sends the same three values as the available-tools call, but under its own operation
        ' name.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_property_tools", New Object() {company_id, company_key, tool_property_record_link})
        ' Returns slot zero as a DataSet, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_selected_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_get_selected_property_tools.
        Return Me.BeginInvoke("fensavo_get_selected_property_tools", New Object() {company_id, company_key, tool_property_record_link}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_selected_property_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the asynchronous request for selected tools.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot zero is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer)
        ' Starts the selected-tools request with Nothing as the user state.
        Me.fensavo_get_selected_property_toolsAsync(company_id, company_key, tool_property_record_link, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_link As Integer, ByVal userState As Object)
        ' Cached delegate for selected tools, created once.
        If (Me.fensavo_get_selected_property_toolsOperationCompleted Is Nothing) Then
            ' Binds the completion handler for selected tools.
            Me.fensavo_get_selected_property_toolsOperationCompleted = AddressOf Me.Onfensavo_get_selected_property_toolsOperationCompleted
        End If
        ' The operation name string here is the only thing that separates this request from the
        ' available-tools one.
        Me.InvokeAsync("fensavo_get_selected_property_tools", New Object() {company_id, company_key, tool_property_record_link}, Me.fensavo_get_selected_property_toolsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for selected tools.
    ''' </summary>
    Private Sub Onfensavo_get_selected_property_toolsOperationCompleted(ByVal arg As Object)
        ' Raises the event only when something is subscribed.
        If (Not (Me.fensavo_get_selected_property_toolsCompletedEvent) Is Nothing) Then
            ' Casts the state back to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results in the selected-tools event args type.
            RaiseEvent fensavo_get_selected_property_toolsCompleted(Me, New fensavo_get_selected_property_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_default_tool_settings_16_1_1" & _ 
        "23", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_default_tool_settings_16_1_123(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only company_id and company_key. The attribute's action string is split across two
        ' source lines, but it still concatenates to this same operation name.
        Dim results() As Object = Me.Invoke("fensavo_get_available_default_tool_settings_16_1_123", New Object() {company_id, company_key})
        ' Slot zero is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_default_tool_settings_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with Endfensavo_get_available_default_tool_settings_16_1_123.
        Return Me.BeginInvoke("fensavo_get_available_default_tool_settings_16_1_123", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_default_tool_settings_16_1_123(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the asynchronous default-settings request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_default_tool_settings_16_1_123Async(ByVal company_id As String, ByVal company_key As String)
        ' Starts the default-settings request with Nothing as the user state.
        Me.fensavo_get_available_default_tool_settings_16_1_123Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_default_tool_settings_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the default-settings completion delegate on first use.
        If (Me.fensavo_get_available_default_tool_settings_16_1_123OperationCompleted Is Nothing) Then
            ' Binds its private completion handler.
            Me.fensavo_get_available_default_tool_settings_16_1_123OperationCompleted = AddressOf Me.Onfensavo_get_available_default_tool_settings_16_1_123OperationCompleted
        End If
        ' Two-element argument array, the same as the blocking call.
        Me.InvokeAsync("fensavo_get_available_default_tool_settings_16_1_123", New Object() {company_id, company_key}, Me.fensavo_get_available_default_tool_settings_16_1_123OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the Async default-settings request completes.
    ''' </summary>
    Private Sub Onfensavo_get_available_default_tool_settings_16_1_123OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the fetched settings are dropped.
        If (Not (Me.fensavo_get_available_default_tool_settings_16_1_123CompletedEvent) Is Nothing) Then
            ' Casts the untyped argument to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the default-settings results to subscribers.
            RaiseEvent fensavo_get_available_default_tool_settings_16_1_123Completed(Me, New fensavo_get_available_default_tool_settings_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_execute_json_out", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub fensavo_execute_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
        ' This Sub still waits for the full SOAP reply, and a fault still throws even though
        ' nothing is returned. json_data travels as a plain string, so building valid JSON is up
        ' to the caller.
        Me.Invoke("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data})
    End Sub
    
    '''<remarks/>
    Public Function Beginfensavo_execute_json_out(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the JSON call without waiting for it. The caller must still pair this with the
        ' matching End call to learn whether the server faulted.
        Return Me.BeginInvoke("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub Endfensavo_execute_json_out(ByVal asyncResult As System.IAsyncResult)
        ' The array returned by EndInvoke is ignored, and only the fault check matters here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_execute_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String)
        ' Sends the five strings with no user state.
        Me.fensavo_execute_json_outAsync(company_id, company_key, session_id, function_name, json_data, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_execute_json_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String, ByVal userState As Object)
        ' Caches the delegate for the JSON call on first use.
        If (Me.fensavo_execute_json_outOperationCompleted Is Nothing) Then
            ' Binds the JSON call's private completion handler.
            Me.fensavo_execute_json_outOperationCompleted = AddressOf Me.Onfensavo_execute_json_outOperationCompleted
        End If
        ' The order company_id, company_key, session_id, function_name, json_data must match the
        ' blocking call.
        Me.InvokeAsync("fensavo_execute_json_out", New Object() {company_id, company_key, session_id, function_name, json_data}, Me.fensavo_execute_json_outOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the JSON call, which returns no value.
    ''' </summary>
    Private Sub Onfensavo_execute_json_outOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, any error from the JSON call goes unseen.
        If (Not (Me.fensavo_execute_json_outCompletedEvent) Is Nothing) Then
            ' Casts the untyped state to the framework's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses the plain AsyncCompletedEventArgs, because the operation returns nothing.
            ' Subscribers get Error, Cancelled and UserState but no result.
            RaiseEvent fensavo_execute_json_outCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_execute_json", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_json(ByVal company_id As String, ByVal company_key As String, ByVal session_id As String, ByVal function_name As String, ByVal json_data As String) As System.Data.DataSet
        ' Takes the same five strings as fensavo_execute_json_out but expects a DataSet back. A
        ' Nothing first result yields Nothing.
        Dim results() As Object = Me.Invoke("fensavo_execute_json", New Object() {company_id, company_key, session_id, function_name, json_data})
        ' Unlike the void JSON call, this reads slot zero, so the server must place a DataSet
        ' first in its reply for the caller to receive data.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
