' Calls remote SOAP operations that take a company id and key, sometimes with a machine id, a
' production order number or two language codes, and return a DataSet. Each operation can be
' called in three ways: blocking through Invoke, as a Begin/End pair through BeginInvoke and
' EndInvoke, or event-based through InvokeAsync. The event-based path caches a completion delegate
' per operation on this client instance, and a private handler turns the base class's completion
' into a typed Completed event. Every path passes the operation name and a positional Object
' array, and reads element 0 of the returned array as the DataSet.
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
        Public Function Beginfensavo_server_admin_get_sys_text_translation_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once and runs the request in the background. The callback
            ' fires when the response arrives, and the returned IAsyncResult must be handed to the
            ' matching End method to get the DataSet or the error. The name string is how the base
            ' class finds the SOAP metadata for the request, so it must match the name of the
            ' attributed synchronous method exactly.
            Return Me.BeginInvoke("fensavo_server_admin_get_sys_text_translation_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_sys_text_translation_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks if the call has not finished yet. It rethrows any SOAP fault or
            ' transport error from the call, so failures of the Begin/End path surface here rather
            ' than inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the array is the return value and later elements would be out
            ' parameters, which this operation does not have. If element 0 is Nothing, CType
            ' yields Nothing instead of throwing, so the caller can receive a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_text_translation_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' The fuller overload receives Nothing as the user state, so the Completed event's
            ' UserState is Nothing. Handlers therefore cannot tell concurrent calls made through
            ' this overload apart by token.
            Me.fensavo_server_admin_get_sys_text_translation_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_text_translation_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call on this instance and
            ' reused afterwards. The check avoids allocating a new delegate for every request.
            If (Me.fensavo_server_admin_get_sys_text_translation_dataOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler of this instance, so completions come back
                ' through Onfensavo_server_admin_get_sys_text_translation_dataOperationCompleted.
                ' That handler is what turns them into the public event.
                Me.fensavo_server_admin_get_sys_text_translation_dataOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_sys_text_translation_dataOperationCompleted
            End If
            ' InvokeAsync returns without waiting. The base class posts the completion through the
            ' synchronization context that was current at this call, so in a UI application the
            ' handler runs on the thread that started the request. userState is returned unchanged
            ' in the event arguments.
            Me.InvokeAsync("fensavo_server_admin_get_sys_text_translation_data", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_sys_text_translation_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion object and repackages it as the event arguments
        ''' specific to this operation.
        ''' </summary>
        Private Sub Onfensavo_server_admin_get_sys_text_translation_dataOperationCompleted(ByVal arg As Object)
            ' Is binds tighter than Not, so this reads as "the event's hidden backing field is not
            ' Nothing". The field is Nothing when no handler is subscribed, and then the result
            ' and any error are not reported anywhere.
            If (Not (Me.fensavo_server_admin_get_sys_text_translation_dataCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to this callback, which is why
                ' the cast from Object is done without a type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded along with Error and Cancelled. When Error
                ' is set or Cancelled is True, the results may hold no usable value, so
                ' subscribers need to check those two first.
                RaiseEvent fensavo_server_admin_get_sys_text_translation_dataCompleted(Me, New fensavo_server_admin_get_sys_text_translation_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' With Wrapped and Literal, Invoke writes the two strings as child elements of a
            ' wrapper element named after the operation in the request namespace, sends the
            ' request to the client's Url, and blocks until the response is parsed. Values are
            ' matched to this method's parameters by position, so the array order must follow the
            ' signature.
            Dim results() As Object = Me.Invoke("fensavo_get_company_data", New Object() {company_id, company_key})
            ' A fault returned by the server is thrown from Invoke as an exception, so this line
            ' runs only when the call succeeded.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_company_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name as the blocking call, so both share one SOAP action and
            ' one parameter layout. Only the threading differs.
            Return Me.BeginInvoke("fensavo_get_company_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_company_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Each Begin call should be matched by exactly one End call with the IAsyncResult it
            ' returned. This is also where an exception raised during the background request is
            ' finally observed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience overload that forwards to the fuller one without a user state.
            Me.fensavo_get_company_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_dataOperationCompleted Is Nothing) Then
                ' The delegate field is shared by every Async call of this operation on the
                ' instance, so all of them finish in the same handler. Individual calls are told
                ' apart only by the userState they passed.
                Me.fensavo_get_company_dataOperationCompleted = AddressOf Me.Onfensavo_get_company_dataOperationCompleted
            End If
            ' A pending call started here with a non-Nothing userState can be cancelled through
            ' the base class's CancelAsync with that same token. The event then arrives with
            ' Cancelled set to True.
            Me.InvokeAsync("fensavo_get_company_data", New Object() {company_id, company_key}, Me.fensavo_get_company_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_dataOperationCompleted(ByVal arg As Object)
            ' Reading the backing field is the Visual Basic way to test for subscribers.
            ' RaiseEvent alone would already do nothing with no handlers, but the check also skips
            ' building the arguments object.
            If (Not (Me.fensavo_get_company_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this client instance, which lets one handler serve several clients
                ' and tell them apart by sender.
                RaiseEvent fensavo_get_company_dataCompleted(Me, New fensavo_get_company_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_company_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_company_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This is a separate server operation from fensavo_get_company_data, with its own SOAP
            ' action, even though it takes the same two arguments.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_company_data", New Object() {company_id, company_key})
            ' Invoke builds a fresh result array for each call, so element 0 here belongs only to
            ' this request even when the same instance is used from several calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_get_company_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must keep the same order as in the blocking method, company_id
            ' then company_key, because both paths are serialized against the same parameter
            ' metadata.
            Return Me.BeginInvoke("fensavo_server_admin_get_company_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_company_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the result the same way as the blocking path. A Nothing element gives a
            ' Nothing DataSet rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_company_dataAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_server_admin_get_company_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_company_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is cached separately from the one for fensavo_get_company_data, so
            ' completions of the two operations go to different handlers and raise different
            ' events.
            If (Me.fensavo_server_admin_get_company_dataOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_company_dataOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_company_dataOperationCompleted
            End If
            ' Returns before the server has answered. Results reach the caller only through the
            ' Completed event, never through a return value.
            Me.InvokeAsync("fensavo_server_admin_get_company_data", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_company_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_company_dataOperationCompleted(ByVal arg As Object)
            ' With no subscriber, an error from this server operation goes unreported on the event
            ' path. Callers who need the outcome have to subscribe before starting the call.
            If (Not (Me.fensavo_server_admin_get_company_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and UserState are passed through unchanged, so a handler can match
                ' this event to the call it started by comparing UserState.
                RaiseEvent fensavo_server_admin_get_company_dataCompleted(Me, New fensavo_server_admin_get_company_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_client_page_name_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_client_page_name_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends the same two credential strings as the company data calls, but the operation
            ' name selects a different SOAP action and server method.
            Dim results() As Object = Me.Invoke("fensavo_get_client_page_name_data", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_client_page_name_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback passed here runs on a background thread chosen by the base class, not
            ' on the caller's synchronization context. This is unlike the InvokeAsync path.
            Return Me.BeginInvoke("fensavo_get_client_page_name_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_client_page_name_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be paired with the IAsyncResult from Beginfensavo_get_client_page_name_data. A
            ' result from a different operation would not match this method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_client_page_name_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Shorthand overload that supplies no user state.
            Me.fensavo_get_client_page_name_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_client_page_name_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_client_page_name_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_client_page_name_dataOperationCompleted = AddressOf Me.Onfensavo_get_client_page_name_dataOperationCompleted
            End If
            ' The operation name, the argument array and the cached delegate all refer to the
            ' client page name operation. Changing one of them without the others would route the
            ' call or its completion to the wrong place.
            Me.InvokeAsync("fensavo_get_client_page_name_data", New Object() {company_id, company_key}, Me.fensavo_get_client_page_name_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_client_page_name_dataOperationCompleted(ByVal arg As Object)
            ' The handler is raised only when someone has subscribed to
            ' fensavo_get_client_page_name_dataCompleted. Otherwise the completion ends here.
            If (Not (Me.fensavo_get_client_page_name_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_client_page_name_dataCompleted(Me, New fensavo_get_client_page_name_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_client_page_name_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_client_page_name_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A server operation distinct from fensavo_get_client_page_name_data.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_client_page_name_data", New Object() {company_id, company_key})
            ' The response is expected to carry a DataSet in element 0. If the server sent
            ' something else, CType would throw InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_get_client_page_name_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string is this operation's own name, so the Begin path reaches the server_admin
            ' variant and not the plain client page name operation.
            Return Me.BeginInvoke("fensavo_server_admin_get_client_page_name_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_client_page_name_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_client_page_name_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState, so completions started here carry no token.
            Me.fensavo_server_admin_get_client_page_name_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_client_page_name_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_server_admin_get_client_page_name_dataOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_client_page_name_dataOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_client_page_name_dataOperationCompleted
            End If
            ' Uses the delegate cached for the server_admin client page name operation.
            ' Completions are therefore raised as
            ' fensavo_server_admin_get_client_page_name_dataCompleted.
            Me.InvokeAsync("fensavo_server_admin_get_client_page_name_data", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_client_page_name_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_client_page_name_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_get_client_page_name_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments type is specific to this operation, so subscribers to the
                ' other page name event never receive this result.
                RaiseEvent fensavo_server_admin_get_client_page_name_dataCompleted(Me, New fensavo_server_admin_get_client_page_name_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_position", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_position(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id goes out as a third string element after the company id and key. Because
            ' all three are strings, passing them in a different order would compile but send the
            ' values in the wrong elements.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_position", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_position(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin takes the three operation arguments first and then the callback and
            ' asyncState. Only the first three are sent to the server.
            Return Me.BeginInvoke("fensavo_get_machine_position", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_position(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Adds Nothing as the fourth argument so the call resolves to the overload that takes
            ' a user state.
            Me.fensavo_get_machine_positionAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_positionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_positionOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_positionOperationCompleted = AddressOf Me.Onfensavo_get_machine_positionOperationCompleted
            End If
            ' The three-element array matches the three parameters of the blocking method, in the
            ' same order.
            Me.InvokeAsync("fensavo_get_machine_position", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_positionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_positionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_positionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_positionCompleted(Me, New fensavo_get_machine_positionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_machine_position" & _ 
            "_by_porder", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_machine_position_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer) As System.Data.DataSet
            ' The SOAP action in the attribute is split across two lines with concatenation but
            ' forms one string ending in _by_porder. p_order is an Integer boxed into the Object
            ' array, so unlike the string arguments it can never be Nothing and is always written
            ' to the request.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_machine_position_by_porder", New Object() {company_id, company_key, machine_id, p_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumption_tool_machine_position_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Boxing p_order here copies its value, so changing the caller's variable after Begin
            ' returns does not affect the request.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_machine_position_by_porder", New Object() {company_id, company_key, machine_id, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumption_tool_machine_position_by_porder(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_machine_position_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer)
            ' The four operation arguments pass through unchanged, followed by Nothing as the user
            ' state.
            Me.fensavo_get_consumption_tool_machine_position_by_porderAsync(company_id, company_key, machine_id, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_machine_position_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_get_consumption_tool_machine_position_by_porderOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_machine_position_by_porderOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_machine_position_by_porderOperationCompleted
            End If
            ' The Integer argument is boxed the same way as in the blocking path, so both paths
            ' serialize p_order identically.
            Me.InvokeAsync("fensavo_get_consumption_tool_machine_position_by_porder", New Object() {company_id, company_key, machine_id, p_order}, Me.fensavo_get_consumption_tool_machine_position_by_porderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_consumption_tool_machine_position_by_porderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_consumption_tool_machine_position_by_porderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result DataSet reaches subscribers only inside these event arguments.
                ' Nothing on this path writes it anywhere else on the client.
                RaiseEvent fensavo_get_consumption_tool_machine_position_by_porderCompleted(Me, New fensavo_get_consumption_tool_machine_position_by_porderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' user_language and system_language are sent as two separate strings after the
            ' credentials. Both are String, so swapping them would compile but put each value in
            ' the other's element.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated", New Object() {company_id, company_key, user_language, system_language})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same four-argument order as the blocking call. The server matches these to
            ' its parameters by element name, which the base class takes from the method
            ' signature.
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translatedAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            ' Supplies Nothing as userState and keeps the language arguments in the same order.
            Me.fensavo_get_stop_reason_list_translatedAsync(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translatedAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_list_translatedOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translatedOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translatedOperationCompleted
            End If
            ' The cached delegate for this operation is used, so completion raises
            ' fensavo_get_stop_reason_list_translatedCompleted and none of the versioned events.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translatedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_list_translatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_translatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_list_translatedCompleted(Me, New fensavo_get_stop_reason_list_translatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated_2_5(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' This is a separate server operation with the same parameters as
            ' fensavo_get_stop_reason_list_translated. The name string selects which one is
            ' called.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated_2_5", New Object() {company_id, company_key, user_language, system_language})
            ' The result is unpacked the same way as in the unsuffixed operation. Only the
            ' operation name differs between the two paths.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated_2_5(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path also uses the _2_5 name. Passing the IAsyncResult to an End method of
            ' another stop reason operation would not return this call's data.
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated_2_5", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            ' Forwards without a user state, like the other shorthand overloads.
            Me.fensavo_get_stop_reason_list_translated_2_5Async(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_list_translated_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translated_2_5OperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translated_2_5OperationCompleted
            End If
            ' Completion is routed through the delegate cached for the _2_5 operation, separately
            ' from the unsuffixed one.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated_2_5", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translated_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_list_translated_2_5OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_translated_2_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_list_translated_2_5Completed(Me, New fensavo_get_stop_reason_list_translated_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' _3_0_C and _3_0_N share this signature and differ only in the operation name.
            ' Calling the wrong method reaches a different server operation with no compile-time
            ' error.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated_3_0_C", New Object() {company_id, company_key, user_language, system_language})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the _3_0_C request in the background. Its result is read through
            ' Endfensavo_get_stop_reason_list_translated_3_0_C.
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated_3_0_C", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            Me.fensavo_get_stop_reason_list_translated_3_0_CAsync(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_list_translated_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translated_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translated_3_0_COperationCompleted
            End If
            ' The userState given here comes back in the _3_0_C Completed event and can be used to
            ' cancel this pending call.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated_3_0_C", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translated_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_list_translated_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_translated_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for the _3_0_C operation. Subscribers to the _3_0_N event do not see
                ' this result.
                RaiseEvent fensavo_get_stop_reason_list_translated_3_0_CCompleted(Me, New fensavo_get_stop_reason_list_translated_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_translated_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_list_translated_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String) As System.Data.DataSet
            ' Sends the same four values as the _3_0_C call, but under the _3_0_N operation name
            ' and SOAP action.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_translated_3_0_N", New Object() {company_id, company_key, user_language, system_language})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_list_translated_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_translated_3_0_N", New Object() {company_id, company_key, user_language, system_language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_list_translated_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the call failed, EndInvoke has already thrown before this line, so the cast runs
            ' only on a successful response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String)
            Me.fensavo_get_stop_reason_list_translated_3_0_NAsync(company_id, company_key, user_language, system_language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_list_translated_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_language As String, ByVal system_language As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_list_translated_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_translated_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_translated_3_0_NOperationCompleted
            End If
            ' The name, the arguments and the cached delegate all refer to _3_0_N, which keeps its
            ' completion apart from the _3_0_C event.
            Me.InvokeAsync("fensavo_get_stop_reason_list_translated_3_0_N", New Object() {company_id, company_key, user_language, system_language}, Me.fensavo_get_stop_reason_list_translated_3_0_NOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_list_translated_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_translated_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the _3_0_N arguments. When
                ' Error or Cancelled is set, subscribers need to check it before reading the
                ' result.
                RaiseEvent fensavo_get_stop_reason_list_translated_3_0_NCompleted(Me, New fensavo_get_stop_reason_list_translated_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
