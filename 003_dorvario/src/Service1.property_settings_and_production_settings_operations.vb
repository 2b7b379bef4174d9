' Client-side SOAP members of Service1 that reach a remote service for company work orders,
' printers, property settings, lists, internal activity files and production settings. Each remote
' operation has three calling styles. A blocking method calls Invoke and casts the first returned
' element. A Begin/End pair wraps BeginInvoke and EndInvoke. An event-based Async pair goes
' through InvokeAsync and a cached completion delegate, which raises the matching Completed event.
' Every call sends company_id and company_key first, then its operation-specific arguments in the
' positional order the attributed method declares. The shared state is the per-operation
' completion delegate fields, the event subscribers and the endpoint settings inherited from
' SoapHttpClientProtocol.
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
        ''' The attribute binds this method to its SOAPAction URI and request/response namespaces.
        ''' Literal use with Wrapped style makes the request body one element named after the
        ''' operation, with one child per parameter, named after that parameter. Renaming company_id
        ''' or company_key here therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_running_work_orders", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_company_running_work_orders(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds this attributed method by the name string and serializes the array
            ' against its parameter list by position. It then sends the request and blocks until
            ' the reply arrives. A SOAP fault or transport error is thrown here as an exception
            ' rather than returned.
            Dim results() As Object = Me.Invoke("fensavo_get_company_running_work_orders", New Object() {company_id, company_key})
            ' Element 0 of the reply array holds the operation's return value. If the reply
            ' carries no DataSet, results(0) is Nothing and CType passes Nothing through, so
            ' callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' BeginInvoke queues the request and returns without waiting. callback runs when the reply
        ''' arrives, and asyncState comes back through IAsyncResult.AsyncState. The result is only
        ''' obtainable by handing the returned IAsyncResult to
        ''' Endfensavo_get_company_running_work_orders.
        ''' </summary>
        Public Function Beginfensavo_get_company_running_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_running_work_orders", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the pair: it must receive the IAsyncResult produced by the matching Begin
        ''' method of the same proxy instance.
        ''' </summary>
        Public Function Endfensavo_get_company_running_work_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks if the call is still running, and it rethrows any fault or
            ' transport failure here. Errors from the Begin/End style therefore surface at End,
            ' not at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Passing an IAsyncResult from an operation with another return type makes this cast
            ' fail. For example, the result of Beginfensavo_synchronize_property_setting would
            ' yield a Boolean in results(0), not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards Nothing as userState. The Completed handler then sees UserState
        ''' as Nothing and cannot tell overlapping calls of this operation apart, nor cancel one of
        ''' them by state.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_running_work_ordersAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_running_work_ordersAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_running_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in a field, so later calls
            ' reuse one delegate instance instead of binding a new one each time.
            If (Me.fensavo_get_company_running_work_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_running_work_ordersOperationCompleted = AddressOf Me.Onfensavo_get_company_running_work_ordersOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the base class calls the cached
            ' delegate with an InvokeCompletedEventArgs, normally on the synchronization context
            ' that was current at this call, such as a forms UI thread. userState is the key that
            ' CancelAsync uses to find this call.
            Me.InvokeAsync("fensavo_get_company_running_work_orders", New Object() {company_id, company_key}, Me.fensavo_get_company_running_work_ordersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_running_work_ordersOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent backing field stays Nothing until a handler is attached. With no
            ' subscriber, the call finishes silently, and its result and any error are dropped.
            If (Not (Me.fensavo_get_company_running_work_ordersCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the base class passes to the delegate
                ' registered in InvokeAsync, so this cast matches what that path delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, the Error, the Cancelled flag and the UserState are
                ' copied into the operation-specific args. A handler should check Error and
                ' Cancelled before it reads the result, because a failed or cancelled call has no
                ' usable reply.
                RaiseEvent fensavo_get_company_running_work_ordersCompleted(Me, New fensavo_get_company_running_work_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has the same two-credential shape as the work-order call. Only the action
        ''' URI, the method name and the Invoke strings differ, and all three must stay in step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_printers", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_company_printers(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A misspelled name string is not caught at compile time. Because lookup is by name,
            ' Invoke fails at run time when no attributed method matches.
            Dim results() As Object = Me.Invoke("fensavo_get_company_printers", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' callback and asyncState are not sent to the server. They stay local and only steer how
        ''' the caller learns of completion.
        ''' </summary>
        Public Function Beginfensavo_get_company_printers(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_printers", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_printers(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault raised while fetching printers is rethrown by this EndInvoke call, not by
            ' the Begin call above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_printersAsync(ByVal company_id As String, ByVal company_key As String)
            ' The two-argument form always passes Nothing as the user state, so concurrent printer
            ' requests reach the handler without a distinguishing key.
            Me.fensavo_get_company_printersAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_printersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is cached lazily, the same way as for the other operations, and is
            ' bound to this instance's private completion method.
            If (Me.fensavo_get_company_printersOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_printersOperationCompleted = AddressOf Me.Onfensavo_get_company_printersOperationCompleted
            End If
            ' The request goes out with only the two credential values; any per-call context the
            ' handler needs must travel in userState.
            Me.InvokeAsync("fensavo_get_company_printers", New Object() {company_id, company_key}, Me.fensavo_get_company_printersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_printersOperationCompleted(ByVal arg As Object)
            ' The event is only raised when at least one handler is attached; otherwise the
            ' printer reply is discarded.
            If (Not (Me.fensavo_get_company_printersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet inside the forwarded results array at index 0,
                ' alongside the error and cancel information from the base class.
                RaiseEvent fensavo_get_company_printersCompleted(Me, New fensavo_get_company_printersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read operation takes only the credentials and returns a DataSet. It has no filter
        ''' arguments, so any narrowing of the settings must happen on the returned tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_property_settings_with_sql", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_property_settings_with_sql(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A SOAP fault from the server surfaces as an exception thrown from this line, and the
            ' cast below is never reached.
            Dim results() As Object = Me.Invoke("fensavo_get_property_settings_with_sql", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_property_settings_with_sql(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Arguments are captured in a new array at call time. Changing the caller's strings
            ' after Begin returns does not affect the queued request.
            Return Me.BeginInvoke("fensavo_get_property_settings_with_sql", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_property_settings_with_sql(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast gives Nothing when the server returned no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_property_settings_with_sqlAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_property_settings_with_sqlAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calls with different non-Nothing userState values can overlap. Each completion reports
        ''' its own state, which lets one handler route replies.
        ''' </summary>
        Public Overloads Sub fensavo_get_property_settings_with_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_property_settings_with_sqlOperationCompleted Is Nothing) Then
                Me.fensavo_get_property_settings_with_sqlOperationCompleted = AddressOf Me.Onfensavo_get_property_settings_with_sqlOperationCompleted
            End If
            ' Control returns before the server answers. Results arrive only through the Completed
            ' event, raised from the method below.
            Me.InvokeAsync("fensavo_get_property_settings_with_sql", New Object() {company_id, company_key}, Me.fensavo_get_property_settings_with_sqlOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_property_settings_with_sqlOperationCompleted(ByVal arg As Object)
            ' Without subscribers the settings reply is lost, including any error the call
            ' produced.
            If (Not (Me.fensavo_get_property_settings_with_sqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_property_settings_with_sqlCompleted(Me, New fensavo_get_property_settings_with_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes record_no as an Integer and setting_type as a String, and it
        ''' answers with a Boolean. The Wrapped style places those values in child elements named
        ''' record_no and setting_type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_synchronize_property_setting", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_synchronize_property_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal setting_type As String) As Boolean
            ' The array must list company_id, company_key, record_no and setting_type in exactly
            ' the parameter order. If the string and the Integer are swapped, serialization
            ' receives the wrong type for each position and the call fails before anything is
            ' sent.
            Dim results() As Object = Me.Invoke("fensavo_synchronize_property_setting", New Object() {company_id, company_key, record_no, setting_type})
            ' Converting a Nothing element to Boolean yields False. A reply without a value
            ' therefore cannot be told apart from an explicit False result.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_synchronize_property_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal setting_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' record_no is boxed into the Object array as it is queued, so later changes to the
            ' caller's variable do not reach the request.
            Return Me.BeginInvoke("fensavo_synchronize_property_setting", New Object() {company_id, company_key, record_no, setting_type}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_synchronize_property_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Boolean conversion applies on the End side, where an absent value also
            ' reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_synchronize_property_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal setting_type As String)
            ' This overload forwards all four call arguments unchanged and only adds Nothing as
            ' the userState.
            Me.fensavo_synchronize_property_settingAsync(company_id, company_key, record_no, setting_type, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_synchronize_property_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal setting_type As String, ByVal userState As Object)
            If (Me.fensavo_synchronize_property_settingOperationCompleted Is Nothing) Then
                ' Binding happens once per proxy instance, so repeated synchronizations share one
                ' completion delegate.
                Me.fensavo_synchronize_property_settingOperationCompleted = AddressOf Me.Onfensavo_synchronize_property_settingOperationCompleted
            End If
            ' The four-value array here must keep the same order as in the blocking method, since
            ' both paths bind by position to the same attributed method.
            Me.InvokeAsync("fensavo_synchronize_property_setting", New Object() {company_id, company_key, record_no, setting_type}, Me.fensavo_synchronize_property_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_synchronize_property_settingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_synchronize_property_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation the forwarded results array carries a Boolean at index 0,
                ' unlike the DataSet-returning operations around it.
                RaiseEvent fensavo_synchronize_property_settingCompleted(Me, New fensavo_synchronize_property_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is another two-credential read returning a DataSet; whatever tables the server
        ''' includes arrive together in one reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_all_lists", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_all_lists(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The reply can be large because it is one DataSet, and the blocking call waits until
            ' the whole reply is deserialized.
            Dim results() As Object = Me.Invoke("fensavo_get_all_lists", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_all_lists(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_all_lists", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_all_lists(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_all_listsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_all_listsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_all_listsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is cached on first use; if the field were reset to Nothing, the next
            ' call would simply bind it again.
            If (Me.fensavo_get_all_listsOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_listsOperationCompleted = AddressOf Me.Onfensavo_get_all_listsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_all_lists", New Object() {company_id, company_key}, Me.fensavo_get_all_listsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_listsOperationCompleted(ByVal arg As Object)
            ' The event is raised only with subscribers; otherwise the lists reply is discarded.
            If (Not (Me.fensavo_get_all_listsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_listsCompleted(Me, New fensavo_get_all_listsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two literals joined with &amp;. "…_admin_16_1_1" &amp;
        ''' "11" gives "…_admin_16_1_111", which matches the method name, so an edit to either piece
        ''' must keep the joined text identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_files_for_admin_16_1_1" & _
            "11", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_internal_activity_files_for_admin_16_1_111(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string must match the full method name, including the trailing _16_1_111,
            ' or Invoke will not find the attributed method.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_files_for_admin_16_1_111", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_files_for_admin_16_1_111(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin uses the same full name string, so the Begin and blocking paths reach the same
            ' remote operation.
            Return Me.BeginInvoke("fensavo_get_internal_activity_files_for_admin_16_1_111", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_files_for_admin_16_1_111(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_files_for_admin_16_1_111Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_files_for_admin_16_1_111Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_files_for_admin_16_1_111Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted Is Nothing) Then
                ' The cached delegate points at the completion method below, which raises the
                ' Completed event for this operation.
                Me.fensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_internal_activity_files_for_admin_16_1_111", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancel flags pass through unchanged, so a handler sees the same
                ' failure details a blocking caller would receive as an exception.
                RaiseEvent fensavo_get_internal_activity_files_for_admin_16_1_111Completed(Me, New fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This update takes record_no and status and returns a DataSet rather than a flag. Callers
        ''' read the outcome from the tables in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_internal_activity_files_status", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_internal_activity_files_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String) As System.Data.DataSet
            ' The argument order company_id, company_key, record_no, status must match the
            ' parameters. The Integer in third place keeps a swapped string from binding silently.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_files_status", New Object() {company_id, company_key, record_no, status})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_internal_activity_files_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The update is queued with the same positional array. Whether it took effect is known
            ' only after the End call returns without throwing.
            Return Me.BeginInvoke("fensavo_update_internal_activity_files_status", New Object() {company_id, company_key, record_no, status}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_internal_activity_files_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A fault raised during the status change is rethrown here, before any DataSet is
            ' returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_internal_activity_files_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String)
            Me.fensavo_update_internal_activity_files_statusAsync(company_id, company_key, record_no, status, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_internal_activity_files_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal userState As Object)
            ' The completion delegate for the status update is created once and then reused on
            ' every later call.
            If (Me.fensavo_update_internal_activity_files_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_files_statusOperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_files_statusOperationCompleted
            End If
            Me.InvokeAsync("fensavo_update_internal_activity_files_status", New Object() {company_id, company_key, record_no, status}, Me.fensavo_update_internal_activity_files_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_internal_activity_files_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_internal_activity_files_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the reply DataSet in results(0), or an Error if the update
                ' request failed.
                RaiseEvent fensavo_update_internal_activity_files_statusCompleted(Me, New fensavo_update_internal_activity_files_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes part_no, tool_id, machine_id and timestamp as strings. timestamp is
        ''' sent as text with no date conversion, so its format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_production_settings_saved_points", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_production_settings_saved_points(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String) As System.Data.DataSet
            ' Six values are sent in parameter order: the credentials, then part_no, tool_id,
            ' machine_id and timestamp.
            Dim results() As Object = Me.Invoke("fensavo_get_production_settings_saved_points", New Object() {company_id, company_key, part_no, tool_id, machine_id, timestamp})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_production_settings_saved_points(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin array repeats the same six-value order; any reordering here would bind
            ' values to the wrong elements.
            Return Me.BeginInvoke("fensavo_get_production_settings_saved_points", New Object() {company_id, company_key, part_no, tool_id, machine_id, timestamp}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_production_settings_saved_points(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_production_settings_saved_pointsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String)
            ' The overload forwards all six arguments and adds Nothing as the userState.
            Me.fensavo_get_production_settings_saved_pointsAsync(company_id, company_key, part_no, tool_id, machine_id, timestamp, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_production_settings_saved_pointsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal userState As Object)
            If (Me.fensavo_get_production_settings_saved_pointsOperationCompleted Is Nothing) Then
                Me.fensavo_get_production_settings_saved_pointsOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_saved_pointsOperationCompleted
            End If
            ' The request returns at once; the saved-points reply is delivered through the
            ' Completed event only.
            Me.InvokeAsync("fensavo_get_production_settings_saved_points", New Object() {company_id, company_key, part_no, tool_id, machine_id, timestamp}, Me.fensavo_get_production_settings_saved_pointsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_production_settings_saved_pointsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_production_settings_saved_pointsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_production_settings_saved_pointsCompleted(Me, New fensavo_get_production_settings_saved_pointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes part_no, timestamp as a String, and part_type_record_link as an
        ''' Integer, and it returns a DataSet. The Integer is sent as a number element, not text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_historical_production_settings_part", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_historical_production_settings_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer) As System.Data.DataSet
            ' The order is the credentials, part_no, timestamp and then the Integer link. Passing
            ' a non-numeric value in the last slot fails during serialization.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_part", New Object() {company_id, company_key, part_no, timestamp, part_type_record_link})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_historical_production_settings_part(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_part", New Object() {company_id, company_key, part_no, timestamp, part_type_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_historical_production_settings_part(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_historical_production_settings_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer)
            Me.fensavo_get_historical_production_settings_partAsync(company_id, company_key, part_no, timestamp, part_type_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_historical_production_settings_partAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_historical_production_settings_partOperationCompleted Is Nothing) Then
                ' The delegate is bound once per proxy instance and is then reused for every later
                ' part query.
                Me.fensavo_get_historical_production_settings_partOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_partOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_historical_production_settings_part", New Object() {company_id, company_key, part_no, timestamp, part_type_record_link}, Me.fensavo_get_historical_production_settings_partOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_production_settings_partOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_production_settings_partCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_historical_production_settings_partCompleted(Me, New fensavo_get_historical_production_settings_partCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here machine_id comes before part_no, which differs from the saved-points call's
        ''' part_no, tool_id, machine_id order. Argument lists copied between these two methods must
        ''' be reordered.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_historical_production_settings_machine", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_historical_production_settings_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer) As System.Data.DataSet
            ' Six values are sent: the credentials, machine_id, part_no, timestamp and
            ' part_type_record_link, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_machine", New Object() {company_id, company_key, machine_id, part_no, timestamp, part_type_record_link})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_historical_production_settings_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_machine", New Object() {company_id, company_key, machine_id, part_no, timestamp, part_type_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_historical_production_settings_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_historical_production_settings_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer)
            Me.fensavo_get_historical_production_settings_machineAsync(company_id, company_key, machine_id, part_no, timestamp, part_type_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_historical_production_settings_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal timestamp As String, ByVal part_type_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_historical_production_settings_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_production_settings_machineOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_machineOperationCompleted
            End If
            ' The async array keeps the same machine-first order, since it binds by position to
            ' the same attributed method.
            Me.InvokeAsync("fensavo_get_historical_production_settings_machine", New Object() {company_id, company_key, machine_id, part_no, timestamp, part_type_record_link}, Me.fensavo_get_historical_production_settings_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_production_settings_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_production_settings_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The machine query's results, error and cancel state are forwarded together to
                ' subscribers.
                RaiseEvent fensavo_get_historical_production_settings_machineCompleted(Me, New fensavo_get_historical_production_settings_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This tool variant filters by tool_id and timestamp and uses tool_type_record_link as its
        ''' Integer, instead of the part link the part and machine queries use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_historical_production_settings_tool", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_historical_production_settings_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer) As System.Data.DataSet
            ' Five values are sent: the credentials, tool_id, timestamp and tool_type_record_link.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_tool", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_historical_production_settings_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin queues the same five-value array and returns an IAsyncResult for the caller to
            ' keep until it collects the result.
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_tool", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_historical_production_settings_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_historical_production_settings_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer)
            ' This overload forwards all five arguments and passes Nothing as the userState.
            Me.fensavo_get_historical_production_settings_toolAsync(company_id, company_key, tool_id, timestamp, tool_type_record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_historical_production_settings_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use, as it is for every other operation
            ' in this group.
            If (Me.fensavo_get_historical_production_settings_toolOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_production_settings_toolOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_toolOperationCompleted
            End If
            ' The tool query returns before the server answers. Its reply arrives through the
            ' completion delegate cached just above.
            Me.InvokeAsync("fensavo_get_historical_production_settings_tool", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link}, Me.fensavo_get_historical_production_settings_toolOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
