' Wraps the remote SOAP operations of an admin web service as methods of the WebServiceAdmin
' client proxy, covering locked tool settings, tool properties and report settings. Each operation
' is offered in up to three calling styles: a blocking call through Invoke, a Begin/End pair built
' on IAsyncResult, and an event-based Async overload that reports back through a Completed event.
' Every style packs its arguments into an object array in signature order, names the operation by
' string, and casts element zero of the reply array to the declared result type. The event-based
' style keeps one lazily created callback delegate per operation in a field, and a private
' On...Completed handler turns the framework's InvokeCompletedEventArgs into the operation's own
' event arguments.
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
        Public Overloads Sub fensavo_get_selected_locked_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' Forwards with Nothing as userState, so the completion event carries no caller token.
            ' Callers that start several of these requests at once on one proxy need the
            ' four-argument overload to tell the replies apart.
            Me.fensavo_get_selected_locked_tool_propertiesAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_locked_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The callback delegate is built on first use and stored in a field, so every later
            ' call on this proxy instance reuses the same delegate instead of allocating a new
            ' one.
            If (Me.fensavo_get_selected_locked_tool_propertiesOperationCompleted Is Nothing) Then
                ' The handler bound here runs when InvokeAsync finishes. Under the framework's
                ' event-based asynchronous pattern it is posted through the synchronization
                ' context captured when the call started, so in a UI program it runs back on the
                ' starting thread.
                Me.fensavo_get_selected_locked_tool_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_locked_tool_propertiesOperationCompleted
            End If
            ' The operation name must match a method on this class that carries the SOAP
            ' attributes, because the protocol looks that method up by name to build the message.
            ' The array must follow that method's parameter order. The call returns at once, and
            ' the reply arrives later in the handler.
            Me.InvokeAsync("fensavo_get_selected_locked_tool_properties", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_selected_locked_tool_propertiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync hands this callback an InvokeCompletedEventArgs typed as Object, so the cast
        ''' below holds for calls started from this class.
        ''' </summary>
        Private Sub Onfensavo_get_selected_locked_tool_propertiesOperationCompleted(ByVal arg As Object)
            ' VB stores an event's delegate in a backing field named with an Event suffix. Testing
            ' it here skips building the event arguments when nothing has subscribed.
            If (Not (Me.fensavo_get_selected_locked_tool_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers should
                ' check Error and Cancelled before reading the result, because a failed or
                ' cancelled call has no server reply to read.
                RaiseEvent fensavo_get_selected_locked_tool_propertiesCompleted(Me, New fensavo_get_selected_locked_tool_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_available_locked_property_tools", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_locked_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer) As System.Data.DataSet
            ' Blocks the calling thread until the server replies. A SOAP fault or transport
            ' failure surfaces here as an exception, not as a return value. The record number is
            ' boxed into the array next to the two company strings.
            Dim results() As Object = Me.Invoke("fensavo_get_available_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no})
            ' Element zero of the reply array holds the operation's return value. If the reply
            ' carries a nil result, CType yields Nothing, so callers should test for it before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_available_locked_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The returned IAsyncResult must later be
            ' passed to Endfensavo_get_available_locked_property_tools on this same proxy to
            ' collect the DataSet. The callback may be Nothing, in which case the caller waits on
            ' or polls the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_available_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_available_locked_property_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running and rethrows any failure from it.
            ' Errors from a Begin call therefore appear here, not when Begin returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index zero is the return value, just as in the blocking form, and it is cast to
            ' DataSet the same way.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_locked_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer)
            ' The three-argument overload only supplies Nothing as userState, so completion events
            ' from it cannot be matched to a particular call by token.
            Me.fensavo_get_available_locked_property_toolsAsync(company_id, company_key, tool_property_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_locked_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer, ByVal userState As Object)
            ' Only the first Async call on this instance wires the field to the private handler
            ' below. Later calls find the field set and skip the assignment.
            If (Me.fensavo_get_available_locked_property_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_locked_property_toolsOperationCompleted = AddressOf Me.Onfensavo_get_available_locked_property_toolsOperationCompleted
            End If
            ' Arguments go in the same order as the blocking call: company_id, company_key,
            ' tool_property_record_no. Reordering them here alone would send each value under
            ' another parameter's element name.
            Me.InvokeAsync("fensavo_get_available_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no}, Me.fensavo_get_available_locked_property_toolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous request of this operation and raises the completion
        ''' event with the outcome.
        ''' </summary>
        Private Sub Onfensavo_get_available_locked_property_toolsOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event arguments are allocated and no event is raised. The
            ' finished request is then simply dropped.
            If (Not (Me.fensavo_get_available_locked_property_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over whole. The typed arguments object is built
                ' from it, not from an already cast DataSet.
                RaiseEvent fensavo_get_available_locked_property_toolsCompleted(Me, New fensavo_get_available_locked_property_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_selected_locked_property_tools", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_locked_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer) As System.Data.DataSet
            ' Same parameters and result type as fensavo_get_available_locked_property_tools.
            ' Within this class, the two calls differ only in the operation name they send.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no})
            ' A nil DataSet in the reply becomes Nothing after the cast, so handle it the same way
            ' as for the other DataSet operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_selected_locked_property_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match the blocking method's name exactly, because the
            ' protocol resolves the SOAP metadata from it.
            Return Me.BeginInvoke("fensavo_get_selected_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_selected_locked_property_tools(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult produced by
            ' Beginfensavo_get_selected_locked_property_tools. Passing one from another operation
            ' would not yield this operation's DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast to DataSet mirrors the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_locked_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer)
            ' Delegates to the full overload with userState set to Nothing.
            Me.fensavo_get_selected_locked_property_toolsAsync(company_id, company_key, tool_property_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_locked_property_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_property_record_no As Integer, ByVal userState As Object)
            ' Uses its own cached delegate field, separate from those of the other operations, so
            ' each operation's completions reach only its own handler.
            If (Me.fensavo_get_selected_locked_property_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_locked_property_toolsOperationCompleted = AddressOf Me.Onfensavo_get_selected_locked_property_toolsOperationCompleted
            End If
            ' The request is queued and the method returns. The DataSet reaches subscribers
            ' through fensavo_get_selected_locked_property_toolsCompleted.
            Me.InvokeAsync("fensavo_get_selected_locked_property_tools", New Object() {company_id, company_key, tool_property_record_no}, Me.fensavo_get_selected_locked_property_toolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion arguments into this operation's own event arguments
        ''' type.
        ''' </summary>
        Private Sub Onfensavo_get_selected_locked_property_toolsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result of the request is discarded here without
            ' building any event arguments.
            If (Not (Me.fensavo_get_selected_locked_property_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel unchanged, so a handler can tell which
                ' call finished by the userState it passed in.
                RaiseEvent fensavo_get_selected_locked_property_toolsCompleted(Me, New fensavo_get_selected_locked_property_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_create_locked_tool_setting_tool_prope"& _ 
            "rty", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_locked_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_property_record_no As Integer) As Boolean
            ' Sends four values, with tool_id before tool_property_record_no, matching the
            ' signature order the protocol maps them by.
            Dim results() As Object = Me.Invoke("fensavo_create_locked_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, tool_property_record_no})
            ' If the reply carries no value, CType(Nothing, Boolean) gives False. A missing result
            ' therefore looks the same as a server-side False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_locked_tool_setting_tool_property(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_property_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the same four arguments as the blocking call. The callback and asyncState are
            ' not sent to the server; they stay with the IAsyncResult.
            Return Me.BeginInvoke("fensavo_create_locked_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, tool_property_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_locked_tool_setting_tool_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the request has completed if it has not already, then returns the reply
            ' array or throws the request's failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking form, including False for a nil reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_locked_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_property_record_no As Integer)
            ' Only adds Nothing as userState and forwards all four request values unchanged.
            Me.fensavo_create_locked_tool_setting_tool_propertyAsync(company_id, company_key, tool_id, tool_property_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_locked_tool_setting_tool_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_property_record_no As Integer, ByVal userState As Object)
            ' The null test makes delegate creation a one-time step per proxy instance for this
            ' operation.
            If (Me.fensavo_create_locked_tool_setting_tool_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_locked_tool_setting_tool_propertyOperationCompleted = AddressOf Me.Onfensavo_create_locked_tool_setting_tool_propertyOperationCompleted
            End If
            ' Both the tool identifier and the record number are sent, so the array carries four
            ' entries before the callback and state.
            Me.InvokeAsync("fensavo_create_locked_tool_setting_tool_property", New Object() {company_id, company_key, tool_id, tool_property_record_no}, Me.fensavo_create_locked_tool_setting_tool_propertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through the cached delegate after the create request finishes, successfully or
        ''' not.
        ''' </summary>
        Private Sub Onfensavo_create_locked_tool_setting_tool_propertyOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached to
            ' fensavo_create_locked_tool_setting_tool_propertyCompleted.
            If (Not (Me.fensavo_create_locked_tool_setting_tool_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply stays inside Results. Handlers must check Error first, since a
                ' failed call has no server answer.
                RaiseEvent fensavo_create_locked_tool_setting_tool_propertyCompleted(Me, New fensavo_create_locked_tool_setting_tool_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_locked_tool_setting_tools", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_locked_tool_setting_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            ' Sends only the company pair and tool_id, and the server's Boolean answer comes back
            ' as element zero.
            Dim results() As Object = Me.Invoke("fensavo_delete_locked_tool_setting_tools", New Object() {company_id, company_key, tool_id})
            ' A nil reply converts to False, so False alone does not show whether the server
            ' refused or sent nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_locked_tool_setting_tools(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is the only handle for collecting the Boolean later
            ' through Endfensavo_delete_locked_tool_setting_tools.
            Return Me.BeginInvoke("fensavo_delete_locked_tool_setting_tools", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_locked_tool_setting_tools(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Failures of the request are rethrown by EndInvoke at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first reply element to Boolean exactly as the blocking call does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_locked_tool_setting_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' Forwards with userState Nothing, so two overlapping delete requests started this way
            ' cannot be told apart in the completion event.
            Me.fensavo_delete_locked_tool_setting_toolsAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_locked_tool_setting_toolsAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' Lazily links this operation's callback field to its handler the first time the Async
            ' form is used on this instance.
            If (Me.fensavo_delete_locked_tool_setting_toolsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_locked_tool_setting_toolsOperationCompleted = AddressOf Me.Onfensavo_delete_locked_tool_setting_toolsOperationCompleted
            End If
            ' Starts the delete without blocking. The outcome is reported through
            ' fensavo_delete_locked_tool_setting_toolsCompleted.
            Me.InvokeAsync("fensavo_delete_locked_tool_setting_tools", New Object() {company_id, company_key, tool_id}, Me.fensavo_delete_locked_tool_setting_toolsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_locked_tool_setting_toolsOperationCompleted(ByVal arg As Object)
            ' Checks the event backing field so the arguments object is built only when someone
            ' listens.
            If (Not (Me.fensavo_delete_locked_tool_setting_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's four completion values to the operation-specific
                ' arguments type.
                RaiseEvent fensavo_delete_locked_tool_setting_toolsCompleted(Me, New fensavo_delete_locked_tool_setting_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_locked_tool_setting_propertie"& _ 
            "s", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_locked_tool_setting_properties(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Takes a record_no, not a tool_id, so this delete is addressed by record number.
            Dim results() As Object = Me.Invoke("fensavo_delete_locked_tool_setting_properties", New Object() {company_id, company_key, record_no})
            ' As in the other Boolean operations, a nil result comes back as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_locked_tool_setting_properties(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record number is boxed into the argument array, just as in the blocking call.
            Return Me.BeginInvoke("fensavo_delete_locked_tool_setting_properties", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_locked_tool_setting_properties(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the request and surfaces any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first reply element as Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_locked_tool_setting_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Supplies Nothing as userState and passes record_no through.
            Me.fensavo_delete_locked_tool_setting_propertiesAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_locked_tool_setting_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The stored delegate is reused by all later Async calls of this operation on the same
            ' instance.
            If (Me.fensavo_delete_locked_tool_setting_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_delete_locked_tool_setting_propertiesOperationCompleted = AddressOf Me.Onfensavo_delete_locked_tool_setting_propertiesOperationCompleted
            End If
            ' The array order company_id, company_key, record_no must stay aligned with the
            ' blocking method's parameters.
            Me.InvokeAsync("fensavo_delete_locked_tool_setting_properties", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_locked_tool_setting_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_locked_tool_setting_propertiesOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event leaves the completed request without any notification.
            If (Not (Me.fensavo_delete_locked_tool_setting_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the unchanged completion values to the typed arguments.
                RaiseEvent fensavo_delete_locked_tool_setting_propertiesCompleted(Me, New fensavo_delete_locked_tool_setting_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_report_settings", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company values, so no record filter travels with this request.
            Dim results() As Object = Me.Invoke("fensavo_get_report_settings", New Object() {company_id, company_key})
            ' The reply DataSet is returned as-is after the cast, and it may be Nothing if the
            ' server returns nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries only company_id and company_key, plus the caller's callback and state.
            Return Me.BeginInvoke("fensavo_get_report_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_report_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The IAsyncResult must come from Beginfensavo_get_report_settings on this instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element zero is cast to DataSet, the same as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_report_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards the two company values with Nothing as userState.
            Me.fensavo_get_report_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates this operation's delegate once and keeps it for later calls.
            If (Me.fensavo_get_report_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_settingsOperationCompleted = AddressOf Me.Onfensavo_get_report_settingsOperationCompleted
            End If
            ' Queues the request and returns. The DataSet is delivered through
            ' fensavo_get_report_settingsCompleted.
            Me.InvokeAsync("fensavo_get_report_settings", New Object() {company_id, company_key}, Me.fensavo_get_report_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_report_settingsOperationCompleted(ByVal arg As Object)
            ' Returns silently when no handler is attached.
            If (Not (Me.fensavo_get_report_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw reply array in this operation's arguments type.
                RaiseEvent fensavo_get_report_settingsCompleted(Me, New fensavo_get_report_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_report_settings", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends the company pair and record_no. The Boolean reply comes from element zero.
            Dim results() As Object = Me.Invoke("fensavo_delete_report_settings", New Object() {company_id, company_key, record_no})
            ' A nil result yields False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the delete without blocking. Pair it with Endfensavo_delete_report_settings.
            Return Me.BeginInvoke("fensavo_delete_report_settings", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_report_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows failures from the background request here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Shortcut overload that adds Nothing as userState.
            Me.fensavo_delete_report_settingsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Lazily assigns the callback field for this operation.
            If (Me.fensavo_delete_report_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_report_settingsOperationCompleted = AddressOf Me.Onfensavo_delete_report_settingsOperationCompleted
            End If
            ' The three values go in signature order: company_id, company_key, record_no.
            Me.InvokeAsync("fensavo_delete_report_settings", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_report_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_report_settingsOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody has subscribed.
            If (Not (Me.fensavo_delete_report_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through, so handlers can tell a failed delete from a
                ' False reply.
                RaiseEvent fensavo_delete_report_settingsCompleted(Me, New fensavo_delete_report_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_update_report_settings", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal email As String, ByVal printer As String, ByVal available_for_all As Boolean, ByVal copies As Integer, ByVal folder As String, ByVal file_name As String, ByVal setting_name As String, ByVal schedule_time As String, ByVal schedule_type As String, ByVal quick_report As Boolean, ByVal record_no As Integer) As Boolean
            ' Packs fourteen values in exactly the signature order, from company_id through
            ' record_no. Because they are positional, swapping two values of the same type, such
            ' as folder and file_name, would not fail at compile time but would send each one
            ' under the other's name.
            Dim results() As Object = Me.Invoke("fensavo_update_report_settings", New Object() {company_id, company_key, user, email, printer, available_for_all, copies, folder, file_name, setting_name, schedule_time, schedule_type, quick_report, record_no})
            ' The server's Boolean is taken from element zero, and a nil reply becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal email As String, ByVal printer As String, ByVal available_for_all As Boolean, ByVal copies As Integer, ByVal folder As String, ByVal file_name As String, ByVal setting_name As String, ByVal schedule_time As String, ByVal schedule_type As String, ByVal quick_report As Boolean, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same fourteen-value array as the blocking call, followed by the callback
            ' and asyncState, which stay on the client.
            Return Me.BeginInvoke("fensavo_update_report_settings", New Object() {company_id, company_key, user, email, printer, available_for_all, copies, folder, file_name, setting_name, schedule_time, schedule_type, quick_report, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_report_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must be given the IAsyncResult from Beginfensavo_update_report_settings, and
            ' rethrows that request's failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply to Boolean as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal email As String, ByVal printer As String, ByVal available_for_all As Boolean, ByVal copies As Integer, ByVal folder As String, ByVal file_name As String, ByVal setting_name As String, ByVal schedule_time As String, ByVal schedule_type As String, ByVal quick_report As Boolean, ByVal record_no As Integer)
            ' Forwards all fourteen values unchanged and appends Nothing as userState.
            Me.fensavo_update_report_settingsAsync(company_id, company_key, user, email, printer, available_for_all, copies, folder, file_name, setting_name, schedule_time, schedule_type, quick_report, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user As String, ByVal email As String, ByVal printer As String, ByVal available_for_all As Boolean, ByVal copies As Integer, ByVal folder As String, ByVal file_name As String, ByVal setting_name As String, ByVal schedule_time As String, ByVal schedule_type As String, ByVal quick_report As Boolean, ByVal record_no As Integer, ByVal userState As Object)
            ' The cached delegate avoids building a new callback on each update request.
            If (Me.fensavo_update_report_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_update_report_settingsOperationCompleted = AddressOf Me.Onfensavo_update_report_settingsOperationCompleted
            End If
            ' The array here must match the blocking signature's order just as strictly as the
            ' synchronous call does, because both go through the same method metadata.
            Me.InvokeAsync("fensavo_update_report_settings", New Object() {company_id, company_key, user, email, printer, available_for_all, copies, folder, file_name, setting_name, schedule_time, schedule_type, quick_report, record_no}, Me.fensavo_update_report_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_report_settingsOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler listens for the update's completion.
            If (Not (Me.fensavo_update_report_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the unchanged completion values to the update's arguments type.
                RaiseEvent fensavo_update_report_settingsCompleted(Me, New fensavo_update_report_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_update_next_report_run", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_next_report_run(ByVal company_id As String, ByVal company_key As String, ByVal time As Date, ByVal record_no As Integer) As Boolean
            ' The Date is written as an XML dateTime. Its Kind decides whether an offset or Z is
            ' written, so Local, Utc and Unspecified values of the same clock time can reach the
            ' server as different instants.
            Dim results() As Object = Me.Invoke("fensavo_update_next_report_run", New Object() {company_id, company_key, time, record_no})
            ' A nil reply becomes False after the cast.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_next_report_run(ByVal company_id As String, ByVal company_key As String, ByVal time As Date, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Date is boxed into the argument array unchanged, so the same Kind rules as the
            ' blocking call apply.
            Return Me.BeginInvoke("fensavo_update_next_report_run", New Object() {company_id, company_key, time, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_next_report_run(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the request ends, then rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element zero as Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_next_report_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal time As Date, ByVal record_no As Integer)
            ' Adds Nothing as userState and keeps the Date and record number unchanged.
            Me.fensavo_update_next_report_runAsync(company_id, company_key, time, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_next_report_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal time As Date, ByVal record_no As Integer, ByVal userState As Object)
            ' Builds the callback delegate only on the first Async call for this operation.
            If (Me.fensavo_update_next_report_runOperationCompleted Is Nothing) Then
                Me.fensavo_update_next_report_runOperationCompleted = AddressOf Me.Onfensavo_update_next_report_runOperationCompleted
            End If
            ' Queues the update. Its Boolean result is reported through
            ' fensavo_update_next_report_runCompleted.
            Me.InvokeAsync("fensavo_update_next_report_run", New Object() {company_id, company_key, time, record_no}, Me.fensavo_update_next_report_runOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_next_report_runOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments when no handler is attached.
            If (Not (Me.fensavo_update_next_report_runCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific arguments receive the raw reply array and the completion
                ' status unchanged.
                RaiseEvent fensavo_update_next_report_runCompleted(Me, New fensavo_update_next_report_runCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_locked_tool_properties_for_tool", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_locked_tool_properties_for_tool(ByVal company_id As String, ByVal company_key As String, ByVal tools As String) As System.Data.DataSet
            ' Sends the company pair and a single tools string, and the reply's first element is
            ' returned as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_locked_tool_properties_for_tool", New Object() {company_id, company_key, tools})
            ' The cast yields Nothing if the reply carries a nil DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_locked_tool_properties_for_tool(ByVal company_id As String, ByVal company_key As String, ByVal tools As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. Finish it with
            ' Endfensavo_get_locked_tool_properties_for_tool.
            Return Me.BeginInvoke("fensavo_get_locked_tool_properties_for_tool", New Object() {company_id, company_key, tools}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_locked_tool_properties_for_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows the request's exception, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element zero to DataSet, just as the blocking call does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_locked_tool_properties_for_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tools As String)
            ' Supplies Nothing as userState for callers that do not need to match replies to
            ' calls.
            Me.fensavo_get_locked_tool_properties_for_toolAsync(company_id, company_key, tools, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_locked_tool_properties_for_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tools As String, ByVal userState As Object)
            ' Wires the callback field on first use, so later calls reuse it.
            If (Me.fensavo_get_locked_tool_properties_for_toolOperationCompleted Is Nothing) Then
                Me.fensavo_get_locked_tool_properties_for_toolOperationCompleted = AddressOf Me.Onfensavo_get_locked_tool_properties_for_toolOperationCompleted
            End If
            ' Queues the request with the tools string and returns at once. The result arrives
            ' through the handler bound above.
            Me.InvokeAsync("fensavo_get_locked_tool_properties_for_tool", New Object() {company_id, company_key, tools}, Me.fensavo_get_locked_tool_properties_for_toolOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
