' Client-side SOAP calls for part lists, stop-reason categories, a checklist status lookup, and
' the posting of scrap and good quantities, all sent through the inherited SoapHttpClientProtocol
' machinery. Each remote operation here comes in up to three calling styles: a blocking call
' through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based call
' through InvokeAsync that later raises a Completed event. Every style of one operation passes the
' same operation name string and the same ordered argument array, so the name, the order and the
' count of values must stay in step with the attributed method of that name. Completion delegates
' are created lazily into per-operation fields and reused by later calls on the same proxy
' instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the call without blocking and returns the handle the caller must later hand to
        ''' Endfensavo_get_order_stop_code_not_order. The callback, if given, fires when the
        ''' response arrives, and asyncState rides along on the returned IAsyncResult so the
        ''' callback can tell calls apart.
        ''' </summary>
        Public Function Beginfensavo_get_order_stop_code_not_order(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string is how the base class finds the SOAP metadata for this
            ' call, so it must match, letter for letter, the name of a method on this class that
            ' carries a SoapDocumentMethodAttribute; the array order must match that method's
            ' parameter order.
            Return Me.BeginInvoke("fensavo_get_order_stop_code_not_order", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the matching Begin method; it blocks if the response has not
        ''' yet arrived, and any SOAP fault or transport error from the call surfaces here as an
        ''' exception rather than in Begin.
        ''' </summary>
        Public Function Endfensavo_get_order_stop_code_not_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke yields the deserialized response values, with the return value at index 0
            ' followed by any out or ByRef values, of which this operation has none.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing response passes through as Nothing; a value of another type would raise
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to tell concurrent calls apart; it
        ''' forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_stop_code_not_orderAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_order_stop_code_not_orderAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based call: it returns at once, and the result later arrives through the
        ''' fensavo_get_order_stop_code_not_orderCompleted event, raised on the synchronization
        ''' context captured when the call was started, such as the UI thread of a forms
        ''' application.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_stop_code_not_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built only on the first call and cached in the field, so
            ' repeated calls reuse one delegate instead of allocating a new one each time.
            If (Me.fensavo_get_order_stop_code_not_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_stop_code_not_orderOperationCompleted = AddressOf Me.Onfensavo_get_order_stop_code_not_orderOperationCompleted
            End If
            ' userState is handed back unchanged in the event arguments and can also be passed to
            ' CancelAsync to cancel this particular pending call.
            Me.InvokeAsync("fensavo_get_order_stop_code_not_order", New Object() {company_id, company_key}, Me.fensavo_get_order_stop_code_not_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion notice and turns it into the typed event; arg is
        ''' always an InvokeCompletedEventArgs built by InvokeAsync, which is why the plain cast
        ''' below is enough.
        ''' </summary>
        Private Sub Onfensavo_get_order_stop_code_not_orderOperationCompleted(ByVal arg As Object)
            ' The generated Event backing field is Nothing when no handler is attached; in that
            ' case the result, including any error, is dropped without being reported anywhere.
            If (Not (Me.fensavo_get_order_stop_code_not_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are copied as they are; a handler should check
                ' Error and Cancelled before reading the result, since the result is not valid
                ' when the call failed or was cancelled.
                RaiseEvent fensavo_get_order_stop_code_not_orderCompleted(Me, New fensavo_get_order_stop_code_not_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute gives the SOAP action header value and the namespaces; Literal use with
        ''' Wrapped style means the two arguments travel as child elements of one element named
        ''' after the operation, and the reply is unwrapped the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread until the server answers or the proxy's Timeout elapses;
            ' faults and network errors are thrown from this call.
            Dim results() As Object = Me.Invoke("fensavo_get_part_list", New Object() {company_id, company_key})
            ' Index 0 holds the return value; the server's reply is deserialized into a DataSet,
            ' whose tables and columns are whatever the service sends back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same request as fensavo_get_part_list, but the caller must pair it with exactly one
        ''' Endfensavo_get_part_list call using the returned handle to collect the result or error.
        ''' </summary>
        Public Function Beginfensavo_get_part_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching begin-call finishes; errors from the remote call are raised
        ''' here.
        ''' </summary>
        Public Function Endfensavo_get_part_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_part_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result arrives later through fensavo_get_part_listCompleted; nothing is returned
        ''' directly, so callers must attach a handler before starting the call to see the outcome.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_part_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_listOperationCompleted = AddressOf Me.Onfensavo_get_part_listOperationCompleted
            End If
            ' The argument array here must keep the same order as in the blocking
            ' fensavo_get_part_list, because the base class maps values to parameters by position.
            Me.InvokeAsync("fensavo_get_part_list", New Object() {company_id, company_key}, Me.fensavo_get_part_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only raises fensavo_get_part_listCompleted when at least one handler is attached;
        ''' otherwise the completed result is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_part_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_listCompleted(Me, New fensavo_get_part_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate remote operation from fensavo_get_part_list with the same two inputs and a
        ''' DataSet result; the suffix is part of the operation name and action string and must not
        ''' be altered.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_list_16_1_83", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_list_16_1_83(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name passed to Invoke must equal this method's own name so the base class finds
            ' this attribute's action and namespaces.
            Dim results() As Object = Me.Invoke("fensavo_get_part_list_16_1_83", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the Begin/End pair for fensavo_get_part_list_16_1_83; the returned
        ''' IAsyncResult must be kept and passed to Endfensavo_get_part_list_16_1_83.
        ''' </summary>
        Public Function Beginfensavo_get_part_list_16_1_83(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_list_16_1_83", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws whatever error the remote call produced; returns Nothing if the response carried
        ''' no DataSet.
        ''' </summary>
        Public Function Endfensavo_get_part_list_16_1_83(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_part_list_16_1_83Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_part_list_16_1_83Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate, then starts the call; the DataSet later reaches
        ''' handlers through the typed completed-event arguments rather than as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_list_16_1_83Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_part_list_16_1_83OperationCompleted Is Nothing) Then
                Me.fensavo_get_part_list_16_1_83OperationCompleted = AddressOf Me.Onfensavo_get_part_list_16_1_83OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_list_16_1_83", New Object() {company_id, company_key}, Me.fensavo_get_part_list_16_1_83OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion notice into
        ''' fensavo_get_part_list_16_1_83CompletedEventArgs and raises the event only if someone
        ''' listens.
        ''' </summary>
        Private Sub Onfensavo_get_part_list_16_1_83OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_list_16_1_83CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_list_16_1_83Completed(Me, New fensavo_get_part_list_16_1_83CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a scrap transaction and returns the service's string reply; eight values go out in
        ''' the wrapper element, in the order company_id, company_key, machine_id, trans_time,
        ''' card_no, scrap_reason, scrap_qty, employee.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_2_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal employee As String) As String
            ' trans_time travels as a plain string, so its format is whatever the service accepts;
            ' scrap_qty, a Double, is boxed into the Object array and serialized as an XML number.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, employee})
            ' CType from Object to String converts any returned value to its string form; a
            ' Nothing reply stays Nothing, so callers should allow for it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eight arguments as the blocking call, followed by the usual callback and state; a
        ''' change to the parameter list must be made in all five members of this operation
        ''' together.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the posting finishes and returns the service's string reply, throwing here
        ''' if the call failed.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_2_3(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all eight values unchanged and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal employee As String)
            Me.fensavo_receive_scrap_2_3Async(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Two postings started at once with the same non-Nothing userState cannot be told apart in
        ''' the completed event, so distinct state objects should be used when that matters.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_receive_scrap_2_3OperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_2_3OperationCompleted = AddressOf Me.Onfensavo_receive_scrap_2_3OperationCompleted
            End If
            ' Array order must match fensavo_receive_scrap_2_3's parameter order exactly; swapping
            ' card_no and scrap_reason, both strings, would still compile and send but deliver the
            ' values under the wrong element names.
            Me.InvokeAsync("fensavo_receive_scrap_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, employee}, Me.fensavo_receive_scrap_2_3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_receive_scrap_2_3Completed carrying the reply string, any error and the
        ''' cancelled flag; with no handler attached the reply is lost.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_2_3OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_2_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_2_3Completed(Me, New fensavo_receive_scrap_2_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like fensavo_receive_scrap_2_3 but with scrap_text inserted between scrap_qty and
        ''' employee, so nine values are sent instead of eight; it is a distinct remote operation
        ''' with its own action string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_2_3_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_2_3_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String) As String
            ' Nine-element array; scrap_text sits at index 7 and employee at index 8, matching the
            ' parameter order of this method.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_2_3_H", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for fensavo_receive_scrap_2_3_H with the same nine inputs; pair it with
        ''' Endfensavo_receive_scrap_2_3_H.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_2_3_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_2_3_H", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply of the completed posting or throws the error the call produced.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_2_3_H(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the nine values and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_2_3_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String)
            Me.fensavo_receive_scrap_2_3_HAsync(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant; the reply string arrives through
        ''' fensavo_receive_scrap_2_3_HCompleted on the context that was current when this was
        ''' called.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_2_3_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_receive_scrap_2_3_HOperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_2_3_HOperationCompleted = AddressOf Me.Onfensavo_receive_scrap_2_3_HOperationCompleted
            End If
            ' The array here must list the same nine values in the same order as the blocking
            ' variant, since all three calling styles resolve through the same attributed method.
            Me.InvokeAsync("fensavo_receive_scrap_2_3_H", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee}, Me.fensavo_receive_scrap_2_3_HOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the untyped completion notice into the operation's own event-argument type and
        ''' raises it only when a handler exists.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_2_3_HOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_2_3_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_2_3_HCompleted(Me, New fensavo_receive_scrap_2_3_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the fensavo_receive_scrap_2_3_H inputs with a tenth value, the Boolean
        ''' bolNo_trigger_exec, sent last; its meaning is decided by the service, and here it is
        ''' only passed through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolNo_trigger_exec As Boolean) As String
            ' Ten-element array: the nine values of fensavo_receive_scrap_2_3_H in the same order,
            ' then bolNo_trigger_exec at index 9, serialized as an XML boolean.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_3_0_A", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolNo_trigger_exec})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for fensavo_receive_scrap_3_0_A; the Boolean comes before callback and
        ''' asyncState, which are not sent to the service.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolNo_trigger_exec As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_3_0_A", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolNo_trigger_exec}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching begin-call ends; returns the reply converted to a string.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_3_0_A(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all ten values and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolNo_trigger_exec As Boolean)
            Me.fensavo_receive_scrap_3_0_AAsync(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolNo_trigger_exec, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate, then starts the ten-value posting without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolNo_trigger_exec As Boolean, ByVal userState As Object)
            If (Me.fensavo_receive_scrap_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_3_0_AOperationCompleted = AddressOf Me.Onfensavo_receive_scrap_3_0_AOperationCompleted
            End If
            ' The argument array must match the ten-parameter order of
            ' fensavo_receive_scrap_3_0_A, with the Boolean last.
            Me.InvokeAsync("fensavo_receive_scrap_3_0_A", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolNo_trigger_exec}, Me.fensavo_receive_scrap_3_0_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_receive_scrap_3_0_ACompleted with the reply, error and cancellation
        ''' state, or does nothing when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_3_0_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_3_0_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_3_0_ACompleted(Me, New fensavo_receive_scrap_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same nine inputs in the same order as fensavo_receive_scrap_2_3_H but targets
        ''' a different remote operation name and action, so the two cannot be swapped by only
        ''' changing which method is called on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String) As String
            ' Nine values, scrap_text at index 7 and employee at index 8; the name string selects
            ' this method's attribute for the action header.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_3_0_B", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for fensavo_receive_scrap_3_0_B; the handle must go to
        ''' Endfensavo_receive_scrap_3_0_B.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_3_0_B", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply string of the finished call or throws its error.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_3_0_B(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the nine values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String)
            Me.fensavo_receive_scrap_3_0_BAsync(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based posting; the reply is delivered through fensavo_receive_scrap_3_0_BCompleted
        ''' instead of being returned.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_receive_scrap_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_3_0_BOperationCompleted = AddressOf Me.Onfensavo_receive_scrap_3_0_BOperationCompleted
            End If
            ' Same value order as the blocking fensavo_receive_scrap_3_0_B; a mismatch would send
            ' values under the wrong element names.
            Me.InvokeAsync("fensavo_receive_scrap_3_0_B", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee}, Me.fensavo_receive_scrap_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completed event only when at least one handler is attached.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_3_0_BCompleted(Me, New fensavo_receive_scrap_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the part-list calls, this lookup takes a machine_id and returns a single string
        ''' rather than a DataSet; any structure inside that string is defined by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_category(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Three values are sent in the order company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_category", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for fensavo_get_stop_reason_category; the three inputs precede callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_category(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_category", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup finishes and returns the reply converted to a string, throwing
        ''' here on failure.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_category(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the three values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_stop_reason_categoryAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the lookup without blocking; the string result reaches
        ''' fensavo_get_stop_reason_categoryCompleted handlers later.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_categoryOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_categoryOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_categoryOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_stop_reason_category", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_categoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completed event when a handler is attached; otherwise the result is
        ''' dropped.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_categoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_categoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_categoryCompleted(Me, New fensavo_get_stop_reason_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one record by an Integer record_no and returns a string; it is the only
        ''' operation in this group whose third input is numeric rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_checklist_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_checklist_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' record_no is boxed into the Object array and serialized as an XML integer after the
            ' two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_checklist_status", New Object() {company_id, company_key, record_no})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for this status lookup; pair it with the matching End method using the
        ''' returned handle.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_checklist_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_checklist_status", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the status string of the finished call or throws its error.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_checklist_status(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the three values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklist_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_internal_activity_action_list_checklist_statusAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based status lookup; the string arrives through the matching Completed event on
        ''' the context that started the call.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_checklist_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_action_list_checklist_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_checklist_statusOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_checklist_statusOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_checklist_status", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_action_list_checklist_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion notice into the operation's typed event arguments and
        ''' raises the event only if it has handlers.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_checklist_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_action_list_checklist_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_action_list_checklist_statusCompleted(Me, New fensavo_get_internal_activity_action_list_checklist_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a good quantity for a machine and card at a given time and returns the service's
        ''' string reply; six values are sent, with good_qty, a Double, last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double) As String
            ' Array order is company_id, company_key, machine_id, trans_time, card_no, good_qty,
            ' matching the parameter order of this method.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half for fensavo_receive_good_qty; the six inputs come before callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the posting completes; errors from the remote call are thrown here.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the six values and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double)
            Me.fensavo_receive_good_qtyAsync(company_id, company_key, machine_id, trans_time, card_no, good_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate, then starts the posting without blocking.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal userState As Object)
            If (Me.fensavo_receive_good_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qtyOperationCompleted = AddressOf Me.Onfensavo_receive_good_qtyOperationCompleted
            End If
            ' Same six values in the same order as the blocking call; both resolve through the
            ' attributed fensavo_receive_good_qty method.
            Me.InvokeAsync("fensavo_receive_good_qty", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty}, Me.fensavo_receive_good_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion callback to the typed
        ''' fensavo_receive_good_qtyCompleted event.
        ''' </summary>
        Private Sub Onfensavo_receive_good_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_good_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the reply string together with any error, the cancelled flag
                ' and the userState given when the call was started.
                RaiseEvent fensavo_receive_good_qtyCompleted(Me, New fensavo_receive_good_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
