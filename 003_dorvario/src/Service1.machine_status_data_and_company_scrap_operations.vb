' Client-side proxy calls for a group of SOAP operations, each offered in four styles over the
' SoapHttpClientProtocol base class. The synchronous method blocks in Invoke and converts the
' first result element to its declared type. The Begin/End pair does the same through
' IAsyncResult. The Async overloads start the call with InvokeAsync, and a private handler later
' turns the base class's InvokeCompletedEventArgs into a typed completed event. Every style passes
' the operation name as a string and the arguments as an object array in the synchronous method's
' parameter order. Completion delegates are stored in per-operation fields, created on first use
' and then reused.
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
        ''' Runs when the base class finishes an InvokeAsync call for
        ''' fensavo_get_machine_data_2_6_F. arg is typed Object because the callback is a
        ''' SendOrPostCallback, but InvokeAsync fills it with an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_get_machine_data_2_6_FOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' outcome, including any error from the call, is dropped without being raised.
            If (Not (Me.fensavo_get_machine_data_2_6_FCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class completes InvokeAsync calls with this
                ' type. Results carries the deserialized return values and Error carries the
                ' exception if the call failed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged, so a failed or cancelled
                ' call still raises the event. Handlers should inspect Error and Cancelled before
                ' using the result, and can use UserState to tell overlapping calls apart.
                RaiseEvent fensavo_get_machine_data_2_6_FCompleted(Me, New fensavo_get_machine_data_2_6_FCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation, with one child element per parameter named exactly as that parameter.
        ''' Renaming company_id, machine_id or start_date therefore changes the XML on the wire. The
        ''' first attribute argument becomes the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_eff", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_eff(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As Double
            ' Invoke looks up the SOAP metadata by this name string, so it must equal the name of
            ' the attributed method. Values are matched to parameters by position, so the array
            ' must follow the parameter list order. The call blocks until the response arrives or
            ' Timeout elapses, and a server fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_eff", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' Results lists the return value first, followed by any out or ByRef values. CType
            ' unboxes the Double. If the element were Nothing, CType would yield 0.0, so an absent
            ' value would look like a zero result.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. callback, if given, runs
        ''' when the response is ready, and asyncState is exposed as AsyncState on the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_machine_eff(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' start_date and stop_date are written as xs:dateTime, and the offset emitted depends
            ' on each Date's Kind. A Local, a Utc and an Unspecified value with the same clock
            ' time therefore reach the server differently.
            Return Me.BeginInvoke("fensavo_get_machine_eff", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by Beginfensavo_get_machine_eff for this same
        ''' operation, since the result array is read from it.
        ''' </summary>
        Public Function Endfensavo_get_machine_eff(ByVal asyncResult As System.IAsyncResult) As Double
            ' EndInvoke waits if the call is still running and rethrows any exception the call
            ' raised. Errors from the Begin/End style surface here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers of the completed
        ''' event see UserState as Nothing for this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_machine_effAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls reuse one
            ' instance instead of allocating a new one each time. The handler it points to is what
            ' raises the public completed event.
            If (Me.fensavo_get_machine_effOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_effOperationCompleted = AddressOf Me.Onfensavo_get_machine_effOperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class captures the caller's
            ' synchronization context, so in a UI application the completion handler and the event
            ' run on the thread that started the call. userState travels with the call and is the
            ' token that CancelAsync accepts.
            Me.InvokeAsync("fensavo_get_machine_eff", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_machine_effOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes completion of fensavo_get_machine_effAsync to its typed event. On success, the
        ''' first element of invokeArgs.Results is the boxed Double the server returned.
        ''' </summary>
        Private Sub Onfensavo_get_machine_effOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_effCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_effCompleted(Me, New fensavo_get_machine_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation sends only company_id and company_key, with no machine or date arguments,
        ''' unlike fensavo_get_machine_eff above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_status_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array must keep company_id first and company_key second, because the
            ' values are bound to parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_data", New Object() {company_id, company_key})
            ' The DataSet is rebuilt from the XML in the response. CType is a reference conversion
            ' here, so a missing result comes back as Nothing, and callers should check for that
            ' before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking variant of the call. The operation name and argument order must stay in
        ''' step with the synchronous method it mirrors.
        ''' </summary>
        Public Function Beginfensavo_get_machine_status_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_status_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the call started by Beginfensavo_get_machine_status_data, then
        ''' converts the first result element to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_machine_status_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot use the token to tell this call apart
        ''' from others.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_status_dataAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_status_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds this operation's own completion field, so its completions are routed
            ' only to the status-data event and not to another operation's event.
            If (Me.fensavo_get_machine_status_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_dataOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_dataOperationCompleted
            End If
            ' The call is queued on a worker, and the result arrives later through
            ' Onfensavo_get_machine_status_dataOperationCompleted.
            Me.InvokeAsync("fensavo_get_machine_status_data", New Object() {company_id, company_key}, Me.fensavo_get_machine_status_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_dataOperationCompleted(ByVal arg As Object)
            ' The event is skipped when nothing is subscribed, so starting the Async call without
            ' a handler discards its DataSet.
            If (Not (Me.fensavo_get_machine_status_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_status_dataCompleted(Me, New fensavo_get_machine_status_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_machine_status_data2 takes the same two arguments as
        ''' fensavo_get_machine_status_data, but it is a distinct remote operation with its own
        ''' SOAPAction. The two are not interchangeable even though their signatures match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_status_data2", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_data2(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string decides which server operation runs. Copying this block for a new
            ' operation requires changing this string together with the attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_data2", New Object() {company_id, company_key})
            ' A Nothing reply passes through the CType unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_data2(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same name string as the synchronous call, so both styles reach the same
            ' remote operation.
            Return Me.BeginInvoke("fensavo_get_machine_status_data2", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status_data2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke throws here if the call failed, so a DataSet is returned only on success.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_status_data2Async(ByVal company_id As String, ByVal company_key As String)
            ' Nothing userState means the completed event carries no caller token.
            Me.fensavo_get_machine_status_data2Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_data2Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This operation's delegate field is independent of the one for
            ' fensavo_get_machine_status_data, so each operation raises only its own event.
            If (Me.fensavo_get_machine_status_data2OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_data2OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_data2OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_machine_status_data2", New Object() {company_id, company_key}, Me.fensavo_get_machine_status_data2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_data2OperationCompleted(ByVal arg As Object)
            ' Raises fensavo_get_machine_status_data2Completed only when a handler is attached.
            If (Not (Me.fensavo_get_machine_status_data2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_status_data2Completed(Me, New fensavo_get_machine_status_data2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here slide_show_id is an Integer serialized as xs:int, while the
        ''' fensavo_get_slide_show_3_0_B, _C and _R operations take it as a String. A caller holding
        ''' one form must convert it for the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_attention_verify_company_slide", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_verify_company_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer) As Boolean
            ' Keep the Integer boxed in the array: the serializer writes it according to the
            ' method's declared parameter type.
            Dim results() As Object = Me.Invoke("fensavo_attention_verify_company_slide", New Object() {company_id, company_key, slide_show_id})
            ' If results(0) were Nothing, CType would yield False, so False would cover both a
            ' negative answer and an absent value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_attention_verify_company_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three arguments in the same order as the synchronous call. The Integer is boxed
            ' into the array.
            Return Me.BeginInvoke("fensavo_attention_verify_company_slide", New Object() {company_id, company_key, slide_show_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_attention_verify_company_slide(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply the same way as the synchronous method, after EndInvoke has
            ' rethrown any failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_attention_verify_company_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer)
            ' Delegates to the four-argument overload with Nothing as the caller token.
            Me.fensavo_attention_verify_company_slideAsync(company_id, company_key, slide_show_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_attention_verify_company_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As Integer, ByVal userState As Object)
            ' The completion delegate is created only once per proxy instance and reused by every
            ' later call of this operation.
            If (Me.fensavo_attention_verify_company_slideOperationCompleted Is Nothing) Then
                Me.fensavo_attention_verify_company_slideOperationCompleted = AddressOf Me.Onfensavo_attention_verify_company_slideOperationCompleted
            End If
            Me.InvokeAsync("fensavo_attention_verify_company_slide", New Object() {company_id, company_key, slide_show_id}, Me.fensavo_attention_verify_company_slideOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_verify_company_slideOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the Boolean reply and any error are discarded.
            If (Not (Me.fensavo_attention_verify_company_slideCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_attention_verify_company_slideCompleted(Me, New fensavo_attention_verify_company_slideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _B, _C and _R operations share this exact signature and differ only in the operation
        ''' name sent. Calling the wrong one sends identical arguments to a different remote
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_slide_show_3_0_B", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_slide_show_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String) As System.Data.DataSet
            ' slide_show_id goes out as a string element, not as a number.
            Dim results() As Object = Me.Invoke("fensavo_get_slide_show_3_0_B", New Object() {company_id, company_key, slide_show_id})
            ' A Nothing reply stays Nothing after the reference conversion.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_slide_show_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Name string and argument order match fensavo_get_slide_show_3_0_B exactly, so both
            ' styles reach the same operation.
            Return Me.BeginInvoke("fensavo_get_slide_show_3_0_B", New Object() {company_id, company_key, slide_show_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_slide_show_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows here any exception from the call started by
            ' Beginfensavo_get_slide_show_3_0_B.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_slide_show_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String)
            Me.fensavo_get_slide_show_3_0_BAsync(company_id, company_key, slide_show_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_slide_show_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal userState As Object)
            ' Lazily binds the _B completion handler. Each of _B, _C and _R keeps its own field so
            ' their events stay separate.
            If (Me.fensavo_get_slide_show_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_slide_show_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_slide_show_3_0_BOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_slide_show_3_0_B", New Object() {company_id, company_key, slide_show_id}, Me.fensavo_get_slide_show_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_slide_show_3_0_BOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event, so the DataSet from the _B call is dropped.
            If (Not (Me.fensavo_get_slide_show_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_slide_show_3_0_BCompleted(Me, New fensavo_get_slide_show_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments and return type as the _B operation, but the C-suffixed name and
        ''' SOAPAction select a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_slide_show_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_slide_show_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String) As System.Data.DataSet
            ' Only this name string distinguishes the request from the _B and _R calls.
            Dim results() As Object = Me.Invoke("fensavo_get_slide_show_3_0_C", New Object() {company_id, company_key, slide_show_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_slide_show_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The non-blocking form must use the same name string as the synchronous method above.
            Return Me.BeginInvoke("fensavo_get_slide_show_3_0_C", New Object() {company_id, company_key, slide_show_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_slide_show_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke surfaces failures of the _C call here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_slide_show_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String)
            Me.fensavo_get_slide_show_3_0_CAsync(company_id, company_key, slide_show_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_slide_show_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal userState As Object)
            ' Field and handler belong to _C alone, so its completion does not fire the _B or _R
            ' events.
            If (Me.fensavo_get_slide_show_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_slide_show_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_slide_show_3_0_COperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_slide_show_3_0_C", New Object() {company_id, company_key, slide_show_id}, Me.fensavo_get_slide_show_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_slide_show_3_0_COperationCompleted(ByVal arg As Object)
            ' The _C completion is raised only while a handler is attached.
            If (Not (Me.fensavo_get_slide_show_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_slide_show_3_0_CCompleted(Me, New fensavo_get_slide_show_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third operation with this signature. Only the R-suffixed name separates it from _B and
        ''' _C on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_slide_show_3_0_R", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_slide_show_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String) As System.Data.DataSet
            ' Changing this string without changing the attribute above would break the metadata
            ' lookup in Invoke.
            Dim results() As Object = Me.Invoke("fensavo_get_slide_show_3_0_R", New Object() {company_id, company_key, slide_show_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_slide_show_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and argument order as fensavo_get_slide_show_3_0_R.
            Return Me.BeginInvoke("fensavo_get_slide_show_3_0_R", New Object() {company_id, company_key, slide_show_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_slide_show_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any failure of the _R call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_slide_show_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String)
            Me.fensavo_get_slide_show_3_0_RAsync(company_id, company_key, slide_show_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_slide_show_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_show_id As String, ByVal userState As Object)
            ' Binds the _R completion handler once, then reuses it for all later calls.
            If (Me.fensavo_get_slide_show_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_slide_show_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_slide_show_3_0_ROperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_slide_show_3_0_R", New Object() {company_id, company_key, slide_show_id}, Me.fensavo_get_slide_show_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_slide_show_3_0_ROperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the _R result is discarded.
            If (Not (Me.fensavo_get_slide_show_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_slide_show_3_0_RCompleted(Me, New fensavo_get_slide_show_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' text_id is sent as a string, and the reply is a Boolean converted like the one from
        ''' fensavo_attention_verify_company_slide.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_attention_valid_start_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_valid_start_date(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_get_attention_valid_start_date", New Object() {company_id, company_key, text_id})
            ' As with the other Boolean operations, a Nothing element would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_get_attention_valid_start_date(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same call. The three values keep the synchronous parameter
            ' order.
            Return Me.BeginInvoke("fensavo_get_attention_valid_start_date", New Object() {company_id, company_key, text_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_attention_valid_start_date(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any failure before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_get_attention_valid_start_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String)
            Me.fensavo_get_attention_valid_start_dateAsync(company_id, company_key, text_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_attention_valid_start_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String, ByVal userState As Object)
            ' This operation's completion field is separate from that of the _3_0_S variant below.
            If (Me.fensavo_get_attention_valid_start_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_valid_start_dateOperationCompleted = AddressOf Me.Onfensavo_get_attention_valid_start_dateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_attention_valid_start_date", New Object() {company_id, company_key, text_id}, Me.fensavo_get_attention_valid_start_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_attention_valid_start_dateOperationCompleted(ByVal arg As Object)
            ' The Boolean outcome is raised only when a handler is attached.
            If (Not (Me.fensavo_get_attention_valid_start_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_attention_valid_start_dateCompleted(Me, New fensavo_get_attention_valid_start_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_attention_valid_start_date_3_0_S is a separate remote operation from
        ''' fensavo_get_attention_valid_start_date. It has the same arguments and result type, so
        ''' only the name selects which one runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_attention_valid_start_date_3_0_S", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_valid_start_date_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String) As Boolean
            ' The name string must equal this method's name for the Invoke metadata lookup to
            ' succeed.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_valid_start_date_3_0_S", New Object() {company_id, company_key, text_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_get_attention_valid_start_date_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin uses the same name and argument order as the synchronous _3_0_S call.
            Return Me.BeginInvoke("fensavo_get_attention_valid_start_date_3_0_S", New Object() {company_id, company_key, text_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_attention_valid_start_date_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any failure of the _3_0_S call before its Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_get_attention_valid_start_date_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String)
            Me.fensavo_get_attention_valid_start_date_3_0_SAsync(company_id, company_key, text_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_attention_valid_start_date_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal text_id As String, ByVal userState As Object)
            ' Lazily binds the _3_0_S handler so its completions raise only its own event.
            If (Me.fensavo_get_attention_valid_start_date_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_valid_start_date_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_attention_valid_start_date_3_0_SOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_attention_valid_start_date_3_0_S", New Object() {company_id, company_key, text_id}, Me.fensavo_get_attention_valid_start_date_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_attention_valid_start_date_3_0_SOperationCompleted(ByVal arg As Object)
            ' The _3_0_S result is dropped when nothing is subscribed.
            If (Not (Me.fensavo_get_attention_valid_start_date_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_attention_valid_start_date_3_0_SCompleted(Me, New fensavo_get_attention_valid_start_date_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_company_scrap sends only company_id and company_key and returns a DataSet
        ''' built from the response XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_scrap", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_scrap(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_company_scrap", New Object() {company_id, company_key})
            ' A Nothing reply passes through the reference conversion, so callers should test for
            ' it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_scrap(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element argument array as the synchronous call, in the same order.
            Return Me.BeginInvoke("fensavo_get_company_scrap", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_scrap(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any failure of the scrap call here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_scrapAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_scrapAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field is set once and reused, so repeated Async calls do not allocate
            ' new delegates.
            If (Me.fensavo_get_company_scrapOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_scrapOperationCompleted = AddressOf Me.Onfensavo_get_company_scrapOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_company_scrap", New Object() {company_id, company_key}, Me.fensavo_get_company_scrapOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_scrapOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the scrap DataSet and any error are not delivered.
            If (Not (Me.fensavo_get_company_scrapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_scrapCompleted(Me, New fensavo_get_company_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_company_scrap23 takes the same arguments as fensavo_get_company_scrap but
        ''' has its own operation name and SOAPAction, so it reaches a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_scrap23", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_scrap23(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name string must stay identical to the attributed method's name for Invoke to
            ' find its metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_company_scrap23", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_scrap23(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the scrap23 call, with the same name string and argument order.
            Return Me.BeginInvoke("fensavo_get_company_scrap23", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_scrap23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any failure of the call is rethrown here, before the cast to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_scrap23Async(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as the caller token to the full overload.
            Me.fensavo_get_company_scrap23Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_scrap23Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Binds this operation's completion delegate on first use, so its completions are kept
            ' apart from those of fensavo_get_company_scrap.
            If (Me.fensavo_get_company_scrap23OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_scrap23OperationCompleted = AddressOf Me.Onfensavo_get_company_scrap23OperationCompleted
            End If
            ' The reply is delivered through Onfensavo_get_company_scrap23OperationCompleted,
            ' which is expected to raise fensavo_get_company_scrap23Completed in the same way as
            ' the other handlers.
            Me.InvokeAsync("fensavo_get_company_scrap23", New Object() {company_id, company_key}, Me.fensavo_get_company_scrap23OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
