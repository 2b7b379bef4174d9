' Exposes remote SOAP operations of Service1 as client methods that return a DataSet, with
' company_id and company_key sent first in every request. Most operations come in three calling
' styles that all go through the SoapHttpClientProtocol base: a blocking call via Invoke, a
' Begin/End pair via BeginInvoke and EndInvoke, and event-based Async overloads via InvokeAsync.
' Arguments are packed into an object array in declared order and serialized according to the
' synchronous method's SoapDocumentMethodAttribute. Element 0 of the returned array is cast to
' DataSet. Async calls share a per-operation callback field, created on first use and then reused,
' whose handler raises the matching Completed event.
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
        ''' The slide operation follows the same event-based pattern as the others. It returns at
        ''' once and reports through fensavo_get_attention_KPI_slideCompleted on the caller's
        ''' synchronization context.
        ''' </summary>
        Public Overloads Sub fensavo_get_attention_KPI_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal slide_type_id As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous slide call and then
            ' kept on the instance, so every later call reuses the same delegate instead of
            ' binding a new one.
            If (Me.fensavo_get_attention_KPI_slideOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_KPI_slideOperationCompleted = AddressOf Me.Onfensavo_get_attention_KPI_slideOperationCompleted
            End If
            ' The base class starts the request and returns at once. A non-Nothing userState that
            ' matches one already pending on this client makes InvokeAsync throw
            ' ArgumentException, so concurrent calls each need their own state object, or Nothing.
            Me.InvokeAsync("fensavo_get_attention_KPI_slide", New Object() {company_id, company_key, slide_id, slide_type_id}, Me.fensavo_get_attention_KPI_slideOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion as a plain Object. When the call failed or was
        ''' cancelled, Results is not usable, so Error and Cancelled are forwarded for the handler
        ''' to check first.
        ''' </summary>
        Private Sub Onfensavo_get_attention_KPI_slideOperationCompleted(ByVal arg As Object)
            ' fensavo_get_attention_KPI_slideCompletedEvent is the hidden delegate field that
            ' Visual Basic declares for the event. When no handler is attached it is Nothing, and
            ' the result is dropped without building any event args.
            If (Not (Me.fensavo_get_attention_KPI_slideCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, so the cast
                ' matches for calls started by the Async overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the exception if any, the cancel flag and the caller's
                ' userState are passed on together, so a handler can tell concurrent slide calls
                ' apart by UserState.
                RaiseEvent fensavo_get_attention_KPI_slideCompleted(Me, New fensavo_get_attention_KPI_slideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with Wrapped style sends the arguments as child elements of one element
        ''' named after the operation, in parameter-list order. The action and namespaces must match
        ''' what the service expects, or the request is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_checklist", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The string given to Invoke must equal this method's own name, because the base class
            ' finds the serialization metadata of the method by that name. Renaming the method
            ' without the string breaks the call. A SOAP fault from the server is thrown here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist", New Object() {company_id, company_key})
            ' With no ByRef parameters, the return value is the only element of the results array.
            ' A Nothing element passes through CType as Nothing, while any other non-DataSet value
            ' throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the response arrives,
        ''' and asyncState rides on the returned IAsyncResult, which must later be handed to
        ''' Endfensavo_get_checklist.
        ''' </summary>
        Public Function Beginfensavo_get_checklist(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by Beginfensavo_get_checklist has finished. Any error
        ''' raised during the request, including a SOAP fault, is thrown here and not from the Begin
        ''' call.
        ''' </summary>
        Public Function Endfensavo_get_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with userState Nothing. The completion event
        ''' then carries Nothing as UserState, so it cannot be matched to a particular call.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklistAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_checklistAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Binds the completion callback lazily on the first asynchronous checklist call. Later
            ' calls find the field set and reuse it.
            If (Me.fensavo_get_checklistOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklistOperationCompleted = AddressOf Me.Onfensavo_get_checklistOperationCompleted
            End If
            ' Passes the synchronous method's name, so serialization uses the metadata of
            ' fensavo_get_checklist. The argument array must stay in the same order as that
            ' method's parameters.
            Me.InvokeAsync("fensavo_get_checklist", New Object() {company_id, company_key}, Me.fensavo_get_checklistOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_checklistOperationCompleted(ByVal arg As Object)
            ' The check against the event's backing field happens at completion time. A handler
            ' attached after the call started still receives the result, and one removed before
            ' completion does not.
            If (Not (Me.fensavo_get_checklistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context the base class captured when the call began.
                ' A handler in a UI application therefore runs on the UI thread if the call was
                ' started there.
                RaiseEvent fensavo_get_checklistCompleted(Me, New fensavo_get_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two literals joined with &amp;. This is a constant
        ''' expression, so the attribute still receives one unbroken string, and an edit must keep
        ''' both halves joining exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_action_list_chec"& _ 
            "klist", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As System.Data.DataSet
            ' record_link is boxed into the array as an Integer and sent as an int element. It
            ' comes third, after company_id and company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_checklist", New Object() {company_id, company_key, record_link})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same arguments as the synchronous call, plus callback and asyncState. BeginInvoke
        ''' reaches the synchronous method's metadata through the name string.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_checklist", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_action_list_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions captured while the background request ran are rethrown here. Passing an
            ' IAsyncResult from a different Begin method fails.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            ' Forwards with userState Nothing, so handlers see Nothing as UserState for this call.
            Me.fensavo_get_internal_activity_action_list_checklistAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' The delegate field for this operation is separate from the other operations' fields,
            ' so each operation has its own completion handler.
            If (Me.fensavo_get_internal_activity_action_list_checklistOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_checklistOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_checklistOperationCompleted
            End If
            ' The array order must match fensavo_get_internal_activity_action_list_checklist
            ' exactly, because the values are matched to its parameters by position.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_checklist", New Object() {company_id, company_key, record_link}, Me.fensavo_get_internal_activity_action_list_checklistOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_action_list_checklistOperationCompleted(ByVal arg As Object)
            ' No args object is built unless a handler is attached to the event.
            If (Not (Me.fensavo_get_internal_activity_action_list_checklistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState reach the handler unchanged. Checking
                ' Error before using the result avoids reading an empty Results array.
                RaiseEvent fensavo_get_internal_activity_action_list_checklistCompleted(Me, New fensavo_get_internal_activity_action_list_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses a different action and operation name from
        ''' fensavo_get_internal_activity_action_list_checklist but the same three parameters. The
        ''' server can tell the two requests apart only by the action and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_action_list_chec"& _ 
            "klist_3_0_R", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_checklist_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As System.Data.DataSet
            ' Calling this method instead of the one above changes only the operation name on the
            ' wire. The arguments and their order are identical.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_checklist_3_0_R", New Object() {company_id, company_key, record_link})
            ' The reply is treated as a DataSet in the same way as the other operation. Any
            ' difference in the tables it holds is decided by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' BeginInvoke looks up the metadata of
        ''' fensavo_get_internal_activity_action_list_checklist_3_0_R through the name, so the
        ''' string must match that method exactly.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_checklist_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_checklist_3_0_R", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching _3_0_R Begin call on this instance.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_checklist_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply element that is not a DataSet throws InvalidCastException here rather than
            ' in the Begin call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklist_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            ' Supplies Nothing as userState. Any number of such calls can run at once, since the
            ' duplicate-state check applies only to non-Nothing values.
            Me.fensavo_get_internal_activity_action_list_checklist_3_0_RAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklist_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' Binds the _3_0_R completion handler lazily, once per client instance.
            If (Me.fensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted
            End If
            ' Completion is reported through the _3_0_R delegate field, never through the handler
            ' of the similarly named operation above.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_checklist_3_0_R", New Object() {company_id, company_key, record_link}, Me.fensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted(ByVal arg As Object)
            ' Reads the hidden event field for the _3_0_R event; when no subscriber exists the
            ' result is simply dropped.
            If (Not (Me.fensavo_get_internal_activity_action_list_checklist_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The _3_0_R event args type receives the raw results. Handlers of the older
                ' operation's event are not called for this request.
                RaiseEvent fensavo_get_internal_activity_action_list_checklist_3_0_RCompleted(Me, New fensavo_get_internal_activity_action_list_checklist_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and company_key, so the wrapper element holds just those two
        ''' children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_checklist_lines", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_lines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks the calling thread for the whole network round trip, including any
            ' timeout configured on the client.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_lines", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here is the only handle for collecting the result; losing it
        ''' means the DataSet can no longer be read.
        ''' </summary>
        Public Function Beginfensavo_get_checklist_lines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist_lines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from the background request surface here as exceptions.
        ''' </summary>
        Public Function Endfensavo_get_checklist_lines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklist_linesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_checklist_linesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_checklist_linesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily stores the callback for checklist lines; the field persists for the lifetime
            ' of the instance.
            If (Me.fensavo_get_checklist_linesOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_linesOperationCompleted = AddressOf Me.Onfensavo_get_checklist_linesOperationCompleted
            End If
            ' Serializes against the metadata of fensavo_get_checklist_lines, found by the name
            ' string.
            Me.InvokeAsync("fensavo_get_checklist_lines", New Object() {company_id, company_key}, Me.fensavo_get_checklist_linesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_checklist_linesOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is subscribed to the completion event.
            If (Not (Me.fensavo_get_checklist_linesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the result carried in
                ' the args.
                RaiseEvent fensavo_get_checklist_linesCompleted(Me, New fensavo_get_checklist_linesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike record_link in the earlier operations, checklist_id is typed String here, so it
        ''' is sent as text and a numeric id must be converted by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_checklist_lines_checklist_id", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_lines_checklist_id(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String) As System.Data.DataSet
            ' checklist_id is the third array element. Passing Nothing for it is accepted by this
            ' code and left to the serializer and server.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_lines_checklist_id", New Object() {company_id, company_key, checklist_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same three arguments as the blocking call, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_checklist_lines_checklist_id(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist_lines_checklist_id", New Object() {company_id, company_key, checklist_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_checklist_lines_checklist_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if the request is still running, then returns its results or throws its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_checklist_lines_checklist_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_checklist_lines_checklist_idAsync(company_id, company_key, checklist_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_checklist_lines_checklist_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String, ByVal userState As Object)
            ' The callback field is set only when empty, so repeated calls share one delegate.
            If (Me.fensavo_get_checklist_lines_checklist_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_lines_checklist_idOperationCompleted = AddressOf Me.Onfensavo_get_checklist_lines_checklist_idOperationCompleted
            End If
            ' The array order company_id, company_key, checklist_id must match the synchronous
            ' signature.
            Me.InvokeAsync("fensavo_get_checklist_lines_checklist_id", New Object() {company_id, company_key, checklist_id}, Me.fensavo_get_checklist_lines_checklist_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_checklist_lines_checklist_idOperationCompleted(ByVal arg As Object)
            ' A completion with no subscriber is ignored.
            If (Not (Me.fensavo_get_checklist_lines_checklist_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the four-argument overload, or Nothing when the
                ' short overload was used.
                RaiseEvent fensavo_get_checklist_lines_checklist_idCompleted(Me, New fensavo_get_checklist_lines_checklist_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-argument operation returning a DataSet; only the operation name and action
        ''' differ from fensavo_get_checklist.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_checklist_queries", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_queries(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Because the metadata is found by name, the string must stay identical to this
            ' method's name.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_queries", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pair this with Endfensavo_get_checklist_queries on the same instance.
        ''' </summary>
        Public Function Beginfensavo_get_checklist_queries(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist_queries", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws any exception captured during the request.
        ''' </summary>
        Public Function Endfensavo_get_checklist_queries(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_checklist_queriesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_checklist_queriesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_checklist_queriesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate for queries on first use.
            If (Me.fensavo_get_checklist_queriesOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_queriesOperationCompleted = AddressOf Me.Onfensavo_get_checklist_queriesOperationCompleted
            End If
            ' Uses the metadata of fensavo_get_checklist_queries found by the name string.
            Me.InvokeAsync("fensavo_get_checklist_queries", New Object() {company_id, company_key}, Me.fensavo_get_checklist_queriesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_checklist_queriesOperationCompleted(ByVal arg As Object)
            ' No handler means no event args are created.
            If (Not (Me.fensavo_get_checklist_queriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the error, the cancel flag and the userState alongside the
                ' raw results.
                RaiseEvent fensavo_get_checklist_queriesCompleted(Me, New fensavo_get_checklist_queriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument operation whose reply is again cast to DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_document_groups", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_document_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the reply arrives or the request fails.
            Dim results() As Object = Me.Invoke("fensavo_get_document_groups", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the callback may run on a worker thread, not the caller's.
        ''' </summary>
        Public Function Beginfensavo_get_document_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_document_groups", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from Beginfensavo_get_document_groups on this same
        ''' client.
        ''' </summary>
        Public Function Endfensavo_get_document_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_document_groupsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_document_groupsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_document_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds the document groups completion handler.
            If (Me.fensavo_get_document_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_get_document_groupsOperationCompleted = AddressOf Me.Onfensavo_get_document_groupsOperationCompleted
            End If
            ' Array order must match fensavo_get_document_groups, whose metadata is used.
            Me.InvokeAsync("fensavo_get_document_groups", New Object() {company_id, company_key}, Me.fensavo_get_document_groupsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_document_groupsOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field before doing any work.
            If (Not (Me.fensavo_get_document_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in the document-groups-specific args type before the event
                ' is raised.
                RaiseEvent fensavo_get_document_groupsCompleted(Me, New fensavo_get_document_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument operation; the reply is cast to DataSet like every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_deviations", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_deviations(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' SOAP faults surface as exceptions thrown from this call.
            Dim results() As Object = Me.Invoke("fensavo_get_deviations", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns at once; collect the result with Endfensavo_get_deviations.
        ''' </summary>
        Public Function Beginfensavo_get_deviations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_deviations", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_deviations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors from the request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_deviationsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_deviationsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_deviationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Stores the deviations callback on first use.
            If (Me.fensavo_get_deviationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_deviationsOperationCompleted = AddressOf Me.Onfensavo_get_deviationsOperationCompleted
            End If
            ' Serialized against the metadata of fensavo_get_deviations.
            Me.InvokeAsync("fensavo_get_deviations", New Object() {company_id, company_key}, Me.fensavo_get_deviationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_deviationsOperationCompleted(ByVal arg As Object)
            ' Drops the completion when nothing is subscribed.
            If (Not (Me.fensavo_get_deviationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through so the handler can detect failure.
                RaiseEvent fensavo_get_deviationsCompleted(Me, New fensavo_get_deviationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' order_by is a String passed through unchanged as the third argument; this code does not
        ''' validate or restrict its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_stops", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_stops(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String) As System.Data.DataSet
            ' The array order company_id, company_key, order_by matches the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_stops", New Object() {company_id, company_key, order_by})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same three arguments, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_number_of_stops(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_number_of_stops", New Object() {company_id, company_key, order_by}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_number_of_stops(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke must receive the IAsyncResult from Beginfensavo_get_number_of_stops on
            ' this same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing element comes back as Nothing; any other non-DataSet value throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_number_of_stopsAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_number_of_stopsAsync(company_id, company_key, order_by, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_stopsAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String, ByVal userState As Object)
            ' Lazily binds the number-of-stops completion handler.
            If (Me.fensavo_get_number_of_stopsOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_stopsOperationCompleted = AddressOf Me.Onfensavo_get_number_of_stopsOperationCompleted
            End If
            ' Uses the metadata of fensavo_get_number_of_stops through the name string.
            Me.InvokeAsync("fensavo_get_number_of_stops", New Object() {company_id, company_key, order_by}, Me.fensavo_get_number_of_stopsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_stopsOperationCompleted(ByVal arg As Object)
            ' No handler means the result is discarded.
            If (Not (Me.fensavo_get_number_of_stopsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The number-of-stops args type receives the raw results.
                RaiseEvent fensavo_get_number_of_stopsCompleted(Me, New fensavo_get_number_of_stopsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters: choice is an Integer, while department and order_by are both Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_stops_2_3_L", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_stops_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String) As System.Data.DataSet
            ' The serializer matches array elements to parameters by position. Swapping department
            ' and order_by would send each value under the other's element with no error, since
            ' both are Strings.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_stops_2_3_L", New Object() {company_id, company_key, choice, department, order_by})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The five arguments keep the synchronous order, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_number_of_stops_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_number_of_stops_2_3_L", New Object() {company_id, company_key, choice, department, order_by}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_number_of_stops_2_3_L(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the background request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_number_of_stops_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String)
            ' Forwards all five arguments with userState Nothing.
            Me.fensavo_get_number_of_stops_2_3_LAsync(company_id, company_key, choice, department, order_by, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_stops_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String, ByVal userState As Object)
            ' Creates the _2_3_L completion delegate once; it is separate from the plain
            ' number-of-stops field.
            If (Me.fensavo_get_number_of_stops_2_3_LOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_stops_2_3_LOperationCompleted = AddressOf Me.Onfensavo_get_number_of_stops_2_3_LOperationCompleted
            End If
            ' Must list choice, department and order_by in the same positions as the synchronous
            ' method.
            Me.InvokeAsync("fensavo_get_number_of_stops_2_3_L", New Object() {company_id, company_key, choice, department, order_by}, Me.fensavo_get_number_of_stops_2_3_LOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_stops_2_3_LOperationCompleted(ByVal arg As Object)
            ' Skips the work when the _2_3_L event has no subscriber.
            If (Not (Me.fensavo_get_number_of_stops_2_3_LCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only handlers of the _2_3_L event are called; subscribers to the plain
                ' number-of-stops event receive nothing.
                RaiseEvent fensavo_get_number_of_stops_2_3_LCompleted(Me, New fensavo_get_number_of_stops_2_3_LCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes order_by as a third String argument, like fensavo_get_number_of_stops.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_EE", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_EE(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String) As System.Data.DataSet
            ' The name string must equal fensavo_get_EE exactly for the base class to find the
            ' metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_EE", New Object() {company_id, company_key, order_by})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns at once; pass the IAsyncResult to Endfensavo_get_EE on the same client.
        ''' </summary>
        Public Function Beginfensavo_get_EE(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_EE", New Object() {company_id, company_key, order_by}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_EE(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until completion, then returns results or throws the captured error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_EEAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_EEAsync(company_id, company_key, order_by, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_EEAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_by As String, ByVal userState As Object)
            ' Binds the EE completion handler lazily, once per instance.
            If (Me.fensavo_get_EEOperationCompleted Is Nothing) Then
                Me.fensavo_get_EEOperationCompleted = AddressOf Me.Onfensavo_get_EEOperationCompleted
            End If
            ' Serialized against the metadata of fensavo_get_EE, with arguments in signature
            ' order.
            Me.InvokeAsync("fensavo_get_EE", New Object() {company_id, company_key, order_by}, Me.fensavo_get_EEOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_EEOperationCompleted(ByVal arg As Object)
            ' Reads the hidden field for the EE event; Nothing means no subscriber.
            If (Not (Me.fensavo_get_EECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the results, error, cancel flag and userState in the EE
                ' args type.
                RaiseEvent fensavo_get_EECompleted(Me, New fensavo_get_EECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
