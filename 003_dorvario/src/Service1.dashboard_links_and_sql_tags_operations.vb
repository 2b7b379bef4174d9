' Makes client-side SOAP calls to a remote service through the Invoke family inherited from
' SoapHttpClientProtocol. The calls cover dashboard link creation, dashboard object and layer
' settings, stop statistics, an ERP queue warning and numbered SQL queries. Most operations come
' in up to three shapes: a blocking call, a Begin/End pair built on IAsyncResult, and an
' event-based Async call whose completion flows through a private On...OperationCompleted callback
' into a public ...Completed event. Each shape packs its arguments into an object array in
' declared parameter order, and the blocking and End methods read the reply from index 0 of the
' returned array. The completion delegates are created lazily on the first Async call and then
' reused by later calls on the same instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Takes one Integer layer, where the 20_0_2 variant below takes five Boolean flags; the
        ''' two are separate remote operations, so a caller moving between them must translate the
        ''' layer choice itself. userState is handed back untouched in the completion event args.
        ''' When it is not Nothing, it must not be shared by two calls still pending on this
        ''' instance, because CancelAsync picks the call to cancel by that object.
        ''' </summary>
        Public Overloads Sub fensavo_create_dashboard_links_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer As Integer, ByVal userState As Object)
            ' The delegate is built only once per proxy instance and then reused, so repeated
            ' Async calls do not create a new callback each time; it stays Nothing until the first
            ' call.
            If (Me.fensavo_create_dashboard_links_16_1_35OperationCompleted Is Nothing) Then
                Me.fensavo_create_dashboard_links_16_1_35OperationCompleted = AddressOf Me.Onfensavo_create_dashboard_links_16_1_35OperationCompleted
            End If
            ' InvokeAsync returns at once. The five values travel in the listed order and must
            ' match the parameter order of the remote operation of the same name. Completion is
            ' posted through the SynchronizationContext that is current at this call, so on a UI
            ' thread the handler runs back on that thread.
            Me.InvokeAsync("fensavo_create_dashboard_links_16_1_35", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer}, Me.fensavo_create_dashboard_links_16_1_35OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished, failed or cancelled call. The test reads the backing field that
        ''' Visual Basic creates for the ...Completed event, so when nobody has subscribed, the
        ''' result and any error are dropped without notice.
        ''' </summary>
        Private Sub Onfensavo_create_dashboard_links_16_1_35OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_dashboard_links_16_1_35CompletedEvent) Is Nothing) Then
                ' The object passed in by InvokeAsync is an InvokeCompletedEventArgs, so the cast
                ' does not fail on that path.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded rather than a single value. When Error is
                ' set or Cancelled is true, Results carries no usable reply, so a handler has to
                ' check those two first.
                RaiseEvent fensavo_create_dashboard_links_16_1_35Completed(Me, New fensavo_create_dashboard_links_16_1_35CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and Wrapped style, the request is one element named after the
        ''' operation, holding one child element per parameter, each named after the Visual Basic
        ''' parameter. Renaming company_id or layer1, for example, changes the element the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_dashboard_links_20_0_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_dashboard_links_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean) As System.Data.DataSet
            ' Blocks until the reply arrives. A SOAP fault from the service surfaces here as a
            ' SoapException and a transport failure as a WebException, so no DataSet is returned
            ' in those cases. Example: dashboard_id 12 with only layer2 True sends nine child
            ' elements, with the five flags reading false, true, false, false, false.
            Dim results() As Object = Me.Invoke("fensavo_create_dashboard_links_20_0_2", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5})
            ' Index 0 holds the operation's return value because no ByRef parameters follow it. If
            ' the reply carries no DataSet, results(0) is Nothing and CType passes Nothing through
            ' instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult that must later be
        ''' handed to the matching End method. callback may be Nothing when the caller waits on or
        ''' polls the result instead.
        ''' </summary>
        Public Function Beginfensavo_create_dashboard_links_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_dashboard_links_20_0_2", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the request has not finished, then rethrows any fault or transport error raised
        ''' while it ran. It must receive the IAsyncResult returned by the matching Begin method.
        ''' </summary>
        Public Function Endfensavo_create_dashboard_links_20_0_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState, so the completion event args report no user
        ''' state.
        ''' </summary>
        Public Overloads Sub fensavo_create_dashboard_links_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean)
            Me.fensavo_create_dashboard_links_20_0_2Async(company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same request as the blocking variant but delivers the reply through the
        ''' ...Completed event instead of a return value. The handler receives userState back so it
        ''' can tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_create_dashboard_links_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean, ByVal userState As Object)
            If (Me.fensavo_create_dashboard_links_20_0_2OperationCompleted Is Nothing) Then
                Me.fensavo_create_dashboard_links_20_0_2OperationCompleted = AddressOf Me.Onfensavo_create_dashboard_links_20_0_2OperationCompleted
            End If
            ' InvokeAsync also resolves the message layout through the synchronous method's name.
            ' The nine values must stay in the same order as in
            ' fensavo_create_dashboard_links_20_0_2.
            Me.InvokeAsync("fensavo_create_dashboard_links_20_0_2", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5}, Me.fensavo_create_dashboard_links_20_0_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library's generic completion args into the operation-specific args type, which
        ''' is what subscribers to the 20_0_2 event receive; the DataSet is not converted or copied
        ''' here.
        ''' </summary>
        Private Sub Onfensavo_create_dashboard_links_20_0_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_dashboard_links_20_0_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_dashboard_links_20_0_2Completed(Me, New fensavo_create_dashboard_links_20_0_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The nine parameters match fensavo_create_dashboard_links_20_0_2 in name and order. The
        ''' two operations differ only in the action and the request element name, so a value put in
        ''' the wrong position is not caught here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_object_layer_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_object_layer_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean) As System.Data.DataSet
            ' Sends the same nine values as the 20_0_2 create call, but to the update operation.
            ' The returned DataSet, or Nothing if the reply has none, is passed back unchanged.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_object_layer_settings", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The request is already under way when this returns, so the caller can overlap the update
        ''' with other work before calling End.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_object_layer_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_object_layer_settings", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the update only after the request completes. Errors from the call
        ''' are rethrown here rather than at Begin.
        ''' </summary>
        Public Function Endfensavo_update_dashboard_object_layer_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; use the other overload to attach state that tells
        ''' concurrent updates apart in the handler.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_object_layer_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean)
            Me.fensavo_update_dashboard_object_layer_settingsAsync(company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_dashboard_object_layer_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal dashboard_object_id As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_dashboard_object_layer_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_object_layer_settingsOperationCompleted = AddressOf Me.Onfensavo_update_dashboard_object_layer_settingsOperationCompleted
            End If
            ' The value array is rebuilt separately in each of the three call shapes, so a
            ' parameter added to one must be added in the same slot in the others.
            Me.InvokeAsync("fensavo_update_dashboard_object_layer_settings", New Object() {company_id, company_key, dashboard_id, dashboard_object_id, layer1, layer2, layer3, layer4, layer5}, Me.fensavo_update_dashboard_object_layer_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Signals completion of the update. Cancelled is true when CancelAsync stopped the call
        ''' before a reply was read.
        ''' </summary>
        Private Sub Onfensavo_update_dashboard_object_layer_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_dashboard_object_layer_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_dashboard_object_layer_settingsCompleted(Me, New fensavo_update_dashboard_object_layer_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-value request: the credentials plus one dashboard_id, each sent as a child element
        ''' of the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_load_selected_dashboard_objects_16_1_35", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_load_selected_dashboard_objects_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer) As System.Data.DataSet
            ' Example: dashboard_id 4 builds the array {company_id, company_key, 4}. Any value in
            ' the Integer range is sent as is, with no range check on this side.
            Dim results() As Object = Me.Invoke("fensavo_load_selected_dashboard_objects_16_1_35", New Object() {company_id, company_key, dashboard_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' asyncState comes back as the AsyncState of the returned IAsyncResult, which the callback
        ''' can read to learn which dashboard the call was for.
        ''' </summary>
        Public Function Beginfensavo_load_selected_dashboard_objects_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_load_selected_dashboard_objects_16_1_35", New Object() {company_id, company_key, dashboard_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the load finishes and rethrows any error from it; a reply without a DataSet
        ''' yields Nothing.
        ''' </summary>
        Public Function Endfensavo_load_selected_dashboard_objects_16_1_35(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers get no per-call state back.
        ''' </summary>
        Public Overloads Sub fensavo_load_selected_dashboard_objects_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer)
            Me.fensavo_load_selected_dashboard_objects_16_1_35Async(company_id, company_key, dashboard_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_load_selected_dashboard_objects_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal userState As Object)
            If (Me.fensavo_load_selected_dashboard_objects_16_1_35OperationCompleted Is Nothing) Then
                Me.fensavo_load_selected_dashboard_objects_16_1_35OperationCompleted = AddressOf Me.Onfensavo_load_selected_dashboard_objects_16_1_35OperationCompleted
            End If
            Me.InvokeAsync("fensavo_load_selected_dashboard_objects_16_1_35", New Object() {company_id, company_key, dashboard_id}, Me.fensavo_load_selected_dashboard_objects_16_1_35OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the load event only when a handler is attached; the reply is otherwise discarded.
        ''' </summary>
        Private Sub Onfensavo_load_selected_dashboard_objects_16_1_35OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_load_selected_dashboard_objects_16_1_35CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_load_selected_dashboard_objects_16_1_35Completed(Me, New fensavo_load_selected_dashboard_objects_16_1_35CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three inputs as the load_selected operation but names a different action.
        ''' The two cannot be told apart by signature, so only the method chosen decides which
        ''' operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dashboard_layer_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dashboard_layer_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer) As System.Data.DataSet
            ' The operation name string must equal this method's own name, because Invoke reads
            ' the SOAP metadata from the method carrying that name.
            Dim results() As Object = Me.Invoke("fensavo_get_dashboard_layer_settings", New Object() {company_id, company_key, dashboard_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dashboard_layer_settings(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_dashboard_layer_settings", New Object() {company_id, company_key, dashboard_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End call returns the layer settings DataSet and rethrows any fault raised while the
        ''' request ran.
        ''' </summary>
        Public Function Endfensavo_get_dashboard_layer_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dashboard_layer_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer)
            Me.fensavo_get_dashboard_layer_settingsAsync(company_id, company_key, dashboard_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dashboard_layer_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_dashboard_layer_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_dashboard_layer_settingsOperationCompleted = AddressOf Me.Onfensavo_get_dashboard_layer_settingsOperationCompleted
            End If
            ' The three values are packed in the same order as in the blocking method, so the
            ' service binds each one to the same element in every call shape.
            Me.InvokeAsync("fensavo_get_dashboard_layer_settings", New Object() {company_id, company_key, dashboard_id}, Me.fensavo_get_dashboard_layer_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dashboard_layer_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_dashboard_layer_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_dashboard_layer_settingsCompleted(Me, New fensavo_get_dashboard_layer_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike its neighbours, this operation returns a String. The parameter intQueue_lenght is
        ''' sent under exactly that element name, so correcting its spelling here would change the
        ''' element name the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_send_ERP_queue_warning_message", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_ERP_queue_warning_message(ByVal company_id As String, ByVal company_key As String, ByVal intQueue_lenght As Integer) As String
            ' Example: a queue length of 250 is sent as the element value 250. No lower or upper
            ' bound is checked before sending, and zero and negative values are sent too.
            Dim results() As Object = Me.Invoke("fensavo_send_ERP_queue_warning_message", New Object() {company_id, company_key, intQueue_lenght})
            ' CType to String yields Nothing when the reply has no value, so callers must allow
            ' for that before using the text.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_send_ERP_queue_warning_message(ByVal company_id As String, ByVal company_key As String, ByVal intQueue_lenght As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_send_ERP_queue_warning_message", New Object() {company_id, company_key, intQueue_lenght}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's text only after completion; a fault raised during the call is
        ''' rethrown here.
        ''' </summary>
        Public Function Endfensavo_send_ERP_queue_warning_message(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_send_ERP_queue_warning_messageAsync(ByVal company_id As String, ByVal company_key As String, ByVal intQueue_lenght As Integer)
            Me.fensavo_send_ERP_queue_warning_messageAsync(company_id, company_key, intQueue_lenght, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_send_ERP_queue_warning_messageAsync(ByVal company_id As String, ByVal company_key As String, ByVal intQueue_lenght As Integer, ByVal userState As Object)
            If (Me.fensavo_send_ERP_queue_warning_messageOperationCompleted Is Nothing) Then
                Me.fensavo_send_ERP_queue_warning_messageOperationCompleted = AddressOf Me.Onfensavo_send_ERP_queue_warning_messageOperationCompleted
            End If
            Me.InvokeAsync("fensavo_send_ERP_queue_warning_message", New Object() {company_id, company_key, intQueue_lenght}, Me.fensavo_send_ERP_queue_warning_messageOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_send_ERP_queue_warning_messageOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_send_ERP_queue_warning_messageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the reply text, not a DataSet, which sets this event apart
                ' from the others in this class.
                RaiseEvent fensavo_send_ERP_queue_warning_messageCompleted(Me, New fensavo_send_ERP_queue_warning_messageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' start_date and stop_date are Strings, so no date conversion or culture formatting
        ''' happens here; whatever text the caller builds is what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_group_today", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_group_today(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Five values in order: credentials, machine_id, then the two date strings. Swapping
            ' the two dates still compiles and still sends.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_group_today", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_group_today(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_group_today", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the statistics DataSet once the request completes, or Nothing if the reply
        ''' carries none.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_group_today(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_todayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_get_statistics_stop_reason_group_todayAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back in the event args, so a handler serving several machines can tell
        ''' which request finished.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_todayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_group_todayOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_group_todayOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_group_todayOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_group_today", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_group_todayOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_group_todayOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_group_todayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_group_todayCompleted(Me, New fensavo_get_statistics_stop_reason_group_todayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intervall is sent as a plain Integer; its unit and allowed values are not checked on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
            ' Example: intervall 7 produces the array {company_id, company_key, machine_id, 7}, in
            ' that order.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_group", New Object() {company_id, company_key, machine_id, intervall})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_group", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
            Me.fensavo_get_statistics_stop_groupAsync(company_id, company_key, machine_id, intervall, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_groupOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_groupOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_stop_group", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_statistics_stop_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_groupOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_groupCompleted(Me, New fensavo_get_statistics_stop_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsTags goes through the DataSet's own XML serialization, which writes its schema along
        ''' with its rows, so the request grows with the tag table. sql_query_no is sent as a bare
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_with_tags_16_1_54", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_with_tags_16_1_54(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet) As System.Data.DataSet
            ' A Nothing dsTags still fills the fourth slot of the array, which keeps the other
            ' values in position.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_with_tags_16_1_54", New Object() {company_id, company_key, sql_query_no, dsTags})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The request is written after this call starts, so changes made to dsTags before End
        ''' returns may or may not be sent; leave it untouched until then.
        ''' </summary>
        Public Function Beginfensavo_execute_sql_with_tags_16_1_54(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_execute_sql_with_tags_16_1_54", New Object() {company_id, company_key, sql_query_no, dsTags}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_execute_sql_with_tags_16_1_54(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_execute_sql_with_tags_16_1_54Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet)
            Me.fensavo_execute_sql_with_tags_16_1_54Async(company_id, company_key, sql_query_no, dsTags, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same rule holds here: keep dsTags unchanged until the Completed event fires.
        ''' </summary>
        Public Overloads Sub fensavo_execute_sql_with_tags_16_1_54Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_execute_sql_with_tags_16_1_54OperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_with_tags_16_1_54OperationCompleted = AddressOf Me.Onfensavo_execute_sql_with_tags_16_1_54OperationCompleted
            End If
            Me.InvokeAsync("fensavo_execute_sql_with_tags_16_1_54", New Object() {company_id, company_key, sql_query_no, dsTags}, Me.fensavo_execute_sql_with_tags_16_1_54OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_execute_sql_with_tags_16_1_54OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_execute_sql_with_tags_16_1_54CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_execute_sql_with_tags_16_1_54Completed(Me, New fensavo_execute_sql_with_tags_16_1_54CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike fensavo_execute_sql_with_tags_16_1_54, this sends only the query number. No tags
        ''' are part of this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_query_for_headers", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_execute_sql_query_for_headers(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer) As System.Data.DataSet
            ' Example: sql_query_no 3 sends {company_id, company_key, 3}, and the reply DataSet is
            ' returned unchanged.
            Dim results() As Object = Me.Invoke("fensavo_execute_sql_query_for_headers", New Object() {company_id, company_key, sql_query_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_execute_sql_query_for_headers(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_execute_sql_query_for_headers", New Object() {company_id, company_key, sql_query_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_execute_sql_query_for_headers(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_execute_sql_query_for_headersAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer)
            Me.fensavo_execute_sql_query_for_headersAsync(company_id, company_key, sql_query_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_execute_sql_query_for_headersAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal userState As Object)
            If (Me.fensavo_execute_sql_query_for_headersOperationCompleted Is Nothing) Then
                Me.fensavo_execute_sql_query_for_headersOperationCompleted = AddressOf Me.Onfensavo_execute_sql_query_for_headersOperationCompleted
            End If
            Me.InvokeAsync("fensavo_execute_sql_query_for_headers", New Object() {company_id, company_key, sql_query_no}, Me.fensavo_execute_sql_query_for_headersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_execute_sql_query_for_headersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_execute_sql_query_for_headersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_execute_sql_query_for_headersCompleted(Me, New fensavo_execute_sql_query_for_headersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action text is split with &amp; _ across two lines. The joined constant must equal
        ''' the action the service declares, so an edit that moves the break point must keep every
        ''' character.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_s"& _ 
            "ummary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_follow_up_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String) As System.Data.DataSet
            ' Sends nineteen values in declared order: credentials, the date pair, five from/to
            ' pairs, status, type, the rows array, then the activity pair, which sits after rows
            ' rather than beside the other ranges. rows is sent as an array of integers, and a
            ' Nothing array still holds its slot so the pair after it stays aligned.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity})
            ' As in the other DataSet operations, a reply without a DataSet yields Nothing instead
            ' of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
