' Turns calls on the Service1 proxy into SOAP requests against one web service. Most operations
' come in three forms: a blocking call, a Begin/End pair and an event-based Async call. Only the
' synchronous methods carry SoapDocumentMethodAttribute. The Begin, End and Async forms pass the
' same operation name string, which the base class uses to find that attributed method and its
' wire layout. Requests pack their arguments into an Object array in parameter order, and replies
' are read from element 0 as a String or DataSet. Each Async form creates its completion delegate
' field once and reuses it, and its handler re-raises the base class's InvokeCompletedEventArgs as
' a typed event.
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
        ''' The completion delegate is built only on the first call and kept in the field, so every
        ''' later Async call for this operation hands InvokeAsync the same delegate instance. A
        ''' non-Nothing userState tags the pending call, can be passed to CancelAsync and comes back
        ''' in the completed event. The base class rejects, with an exception, a userState that is
        ''' still in use by another pending call.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_info_SF17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_scrap_info_SF17OperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_info_SF17OperationCompleted = AddressOf Me.Onfensavo_get_scrap_info_SF17OperationCompleted
            End If
            ' The name string must match the attributed synchronous method for this operation,
            ' because InvokeAsync looks up the serialization layout by that name. The three values
            ' are written in the order of that method's parameters, not by matching names.
            Me.InvokeAsync("fensavo_get_scrap_info_SF17", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_info_SF17OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class posts completion through the synchronization context captured when the
        ''' call started, such as a UI thread. That means handlers can touch controls owned by that
        ''' thread without marshalling.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_info_SF17OperationCompleted(ByVal arg As Object)
            ' The backing field of the event is Nothing when no handler is attached. In that case
            ' the reply, or any error, is dropped without notice.
            If (Not (Me.fensavo_get_scrap_info_SF17CompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands this callback InvokeCompletedEventArgs.
                ' Results, Error, Cancelled and UserState are copied into the typed args
                ' unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any transport failure or SoapException from the call, and
                ' Cancelled is set when the call was stopped through CancelAsync.
                RaiseEvent fensavo_get_scrap_info_SF17Completed(Me, New fensavo_get_scrap_info_SF17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapAction URI, the namespaces, literal use and wrapped style fix the wire format.
        ''' With wrapped style, the body is one element named after the operation, with a child
        ''' element per parameter named after that parameter, so renaming a parameter here changes
        ''' what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_report_scrap_SF17", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_SF17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal scrap_qty As Double, ByVal batch_no As String) As String
            ' Blocks the calling thread until the reply arrives. A SOAP fault surfaces as
            ' SoapException and a network failure as WebException, so nothing is returned in those
            ' cases. Example: card_no "C1", scrap_qty 2.5, batch_no "B7" are sent as card_no,
            ' scrap_qty and batch_no elements, with 2.5 written as an xsd:double.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_SF17", New Object() {company_id, company_key, card_no, scrap_qty, batch_no})
            ' The operation's single return value sits at index 0 of the reply array. A nil return
            ' comes back as Nothing, not as an empty string, so callers comparing the text should
            ' allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. Unlike the Async form, the callback is not
        ''' routed through the caller's synchronization context, and asyncState is returned through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_report_scrap_SF17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal scrap_qty As Double, ByVal batch_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must be passed to Endfensavo_report_scrap_SF17 on this
            ' same client to collect the result.
            Return Me.BeginInvoke("fensavo_report_scrap_SF17", New Object() {company_id, company_key, card_no, scrap_qty, batch_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the request is still running. Any SoapException or transport error
        ''' from the call is thrown here, not from the Begin method.
        ''' </summary>
        Public Function Endfensavo_report_scrap_SF17(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Such a call has no handle for cancelling it alone, and
        ''' the completed event reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_SF17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal scrap_qty As Double, ByVal batch_no As String)
            Me.fensavo_report_scrap_SF17Async(company_id, company_key, card_no, scrap_qty, batch_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_scrap_SF17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal scrap_qty As Double, ByVal batch_no As String, ByVal userState As Object)
            ' The field starts as Nothing and is filled once, so this guard only does work on the
            ' first Async call for this operation on this instance.
            If (Me.fensavo_report_scrap_SF17OperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_SF17OperationCompleted = AddressOf Me.Onfensavo_report_scrap_SF17OperationCompleted
            End If
            ' scrap_qty is boxed into the array as a Double. The sequence company_id, company_key,
            ' card_no, scrap_qty, batch_no must stay aligned with the synchronous method's
            ' parameters; a swap would compile but serialize the values under the wrong elements
            ' or fail at run time.
            Me.InvokeAsync("fensavo_report_scrap_SF17", New Object() {company_id, company_key, card_no, scrap_qty, batch_no}, Me.fensavo_report_scrap_SF17OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A handler attached after the request was started still receives the event, because the
        ''' subscriber check happens only at completion time.
        ''' </summary>
        Private Sub Onfensavo_report_scrap_SF17OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_scrap_SF17CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are created fresh per completion, so two overlapping calls each
                ' deliver their own Results and UserState.
                RaiseEvent fensavo_report_scrap_SF17Completed(Me, New fensavo_report_scrap_SF17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal layout. The four arguments become child elements company_id,
        ''' company_key, batch_unit_id and batch_scrap_qty of the request wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_report_scrap_to_object_batch_units", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_to_object_batch_units(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double) As String
            ' The proxy checks no ranges, signs or empty strings before sending. For example,
            ' batch_unit_id "" with batch_scrap_qty -1 is sent unchanged, and any rejection comes
            ' only from the server's reply.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_to_object_batch_units", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This method has no attribute of its own. The name string links it to the attributed
        ''' synchronous method, so a misspelled name fails when the method is called rather than
        ''' when it is compiled.
        ''' </summary>
        Public Function Beginfensavo_report_scrap_to_object_batch_units(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_scrap_to_object_batch_units", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin method on this same instance. The
        ''' String at index 0 is then read the same way as in the blocking form.
        ''' </summary>
        Public Function Endfensavo_report_scrap_to_object_batch_units(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. This is fine for a single outstanding call where the
        ''' completed handler needs no way to tell calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_to_object_batch_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double)
            Me.fensavo_report_scrap_to_object_batch_unitsAsync(company_id, company_key, batch_unit_id, batch_scrap_qty, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_scrap_to_object_batch_unitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal userState As Object)
            ' The shared delegate lets every Async call for this operation on this proxy report to
            ' one handler, which then raises one event for all of them.
            If (Me.fensavo_report_scrap_to_object_batch_unitsOperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_to_object_batch_unitsOperationCompleted = AddressOf Me.Onfensavo_report_scrap_to_object_batch_unitsOperationCompleted
            End If
            ' batch_scrap_qty goes in fourth, after batch_unit_id, matching the synchronous
            ' method's parameter order.
            Me.InvokeAsync("fensavo_report_scrap_to_object_batch_units", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty}, Me.fensavo_report_scrap_to_object_batch_unitsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_scrap_to_object_batch_unitsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a completed call is silently discarded, including one that ended
            ' in an error.
            If (Not (Me.fensavo_report_scrap_to_object_batch_unitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_scrap_to_object_batch_unitsCompleted(Me, New fensavo_report_scrap_to_object_batch_unitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two source lines with &amp; _. The joined string is one
        ''' URI whose last segment carries the same _16_1_23 suffix as the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_report_scrap_to_object_batch_units_16_1" & _ 
            "_23", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_to_object_batch_units_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal dblMaterial_weight As Double, ByVal dblMaterial_width As Double, ByVal dblScrapped_qty_gramme As Double) As String
            ' Sends seven values in order. dblMaterial_weight, dblMaterial_width and
            ' dblScrapped_qty_gramme follow batch_scrap_qty, so adding or moving a parameter means
            ' editing this array and the arrays in the Begin and Async forms identically.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_to_object_batch_units_16_1_23", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty, dblMaterial_weight, dblMaterial_width, dblScrapped_qty_gramme})
            ' Index 0 holds the service's String reply. The three extra Doubles do not change the
            ' shape of the response.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' callback and asyncState come after the seven operation arguments and are not sent to the
        ''' server.
        ''' </summary>
        Public Function Beginfensavo_report_scrap_to_object_batch_units_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal dblMaterial_weight As Double, ByVal dblMaterial_width As Double, ByVal dblScrapped_qty_gramme As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_scrap_to_object_batch_units_16_1_23", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty, dblMaterial_weight, dblMaterial_width, dblScrapped_qty_gramme}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any error from the seven-argument request is thrown here when the result is collected.
        ''' </summary>
        Public Function Endfensavo_report_scrap_to_object_batch_units_16_1_23(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seven values plus userState Nothing to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_to_object_batch_units_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal dblMaterial_weight As Double, ByVal dblMaterial_width As Double, ByVal dblScrapped_qty_gramme As Double)
            Me.fensavo_report_scrap_to_object_batch_units_16_1_23Async(company_id, company_key, batch_unit_id, batch_scrap_qty, dblMaterial_weight, dblMaterial_width, dblScrapped_qty_gramme, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_scrap_to_object_batch_units_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal batch_scrap_qty As Double, ByVal dblMaterial_weight As Double, ByVal dblMaterial_width As Double, ByVal dblScrapped_qty_gramme As Double, ByVal userState As Object)
            ' The delegate is created on first use. This overload and the one above therefore
            ' share the same completion path.
            If (Me.fensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted = AddressOf Me.Onfensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted
            End If
            ' The object array must list the same seven values, in the same order, as the blocking
            ' and Begin forms; otherwise the three forms would send different requests for one
            ' operation.
            Me.InvokeAsync("fensavo_report_scrap_to_object_batch_units_16_1_23", New Object() {company_id, company_key, batch_unit_id, batch_scrap_qty, dblMaterial_weight, dblMaterial_width, dblScrapped_qty_gramme}, Me.fensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted(ByVal arg As Object)
            ' The event's backing field is tested so that RaiseEvent is skipped, and no args
            ' object is built, when nobody listens.
            If (Not (Me.fensavo_report_scrap_to_object_batch_units_16_1_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_scrap_to_object_batch_units_16_1_23Completed(Me, New fensavo_report_scrap_to_object_batch_units_16_1_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_set_batch_empty", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_batch_empty(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String) As String
            ' This call and fensavo_set_batch_empty_3_0_S take identical arguments but are
            ' separate SOAP actions. Only the name string decides which server operation runs, so
            ' the two are not interchangeable.
            Dim results() As Object = Me.Invoke("fensavo_set_batch_empty", New Object() {company_id, company_key, batch_unit_id})
            ' The reply String is returned as is. Any meaning the server encodes in it is left to
            ' the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Three operation arguments, then callback and asyncState, which stay on the client side.
        ''' </summary>
        Public Function Beginfensavo_set_batch_empty(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_batch_empty", New Object() {company_id, company_key, batch_unit_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws here if the request failed. Otherwise it returns the String at index 0.
        ''' </summary>
        Public Function Endfensavo_set_batch_empty(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so overlapping calls to this overload cannot be told
        ''' apart in the completed event.
        ''' </summary>
        Public Overloads Sub fensavo_set_batch_emptyAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String)
            Me.fensavo_set_batch_emptyAsync(company_id, company_key, batch_unit_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_set_batch_emptyAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal userState As Object)
            ' The completion delegate is created once per proxy instance and reused for every
            ' later call of this operation.
            If (Me.fensavo_set_batch_emptyOperationCompleted Is Nothing) Then
                Me.fensavo_set_batch_emptyOperationCompleted = AddressOf Me.Onfensavo_set_batch_emptyOperationCompleted
            End If
            ' batch_unit_id is the only value besides company_id and company_key that is sent for
            ' this operation.
            Me.InvokeAsync("fensavo_set_batch_empty", New Object() {company_id, company_key, batch_unit_id}, Me.fensavo_set_batch_emptyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_batch_emptyOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the reply is not examined or kept.
            If (Not (Me.fensavo_set_batch_emptyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_batch_emptyCompleted(Me, New fensavo_set_batch_emptyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_set_batch_empty_3_0_S", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_batch_empty_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String) As String
            ' The name string here selects the _3_0_S action. Its arguments match
            ' fensavo_set_batch_empty, so a wrong string would still compile and be sent.
            Dim results() As Object = Me.Invoke("fensavo_set_batch_empty_3_0_S", New Object() {company_id, company_key, batch_unit_id})
            ' Returns element 0 of the reply as a String, in the same shape as
            ' fensavo_set_batch_empty.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_set_batch_empty_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must be the _3_0_S one here too. Otherwise the Begin form would
            ' start the other action while the blocking form used this one.
            Return Me.BeginInvoke("fensavo_set_batch_empty_3_0_S", New Object() {company_id, company_key, batch_unit_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_set_batch_empty_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke also throws here any error from the request started by the matching Begin
            ' call.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_set_batch_empty_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String)
            ' Forwards with userState Nothing to the overload that sets up the completion
            ' delegate.
            Me.fensavo_set_batch_empty_3_0_SAsync(company_id, company_key, batch_unit_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_set_batch_empty_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal userState As Object)
            ' This operation has its own delegate field and event, separate from
            ' fensavo_set_batch_empty. A handler on one is not called for the other.
            If (Me.fensavo_set_batch_empty_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_set_batch_empty_3_0_SOperationCompleted = AddressOf Me.Onfensavo_set_batch_empty_3_0_SOperationCompleted
            End If
            ' The three arguments are packed exactly as in the blocking form, under this
            ' operation's own name.
            Me.InvokeAsync("fensavo_set_batch_empty_3_0_S", New Object() {company_id, company_key, batch_unit_id}, Me.fensavo_set_batch_empty_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_batch_empty_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result of this action is discarded.
            If (Not (Me.fensavo_set_batch_empty_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_batch_empty_3_0_SCompleted(Me, New fensavo_set_batch_empty_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_subtract_from_batch", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_subtract_from_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double) As String
            ' dblConsumedQty is sent as given. A quantity of 0 or a negative value, for example,
            ' still produces a request, so any check on it happens only on the server.
            Dim results() As Object = Me.Invoke("fensavo_subtract_from_batch", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty})
            ' The String at index 0 is the whole reply. No numeric result is parsed from it here.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_subtract_from_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values in the same order as the blocking call, followed by the client-side
            ' callback and asyncState.
            Return Me.BeginInvoke("fensavo_subtract_from_batch", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_subtract_from_batch(ByVal asyncResult As System.IAsyncResult) As String
            ' A failed subtract request throws here rather than returning a value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_subtract_from_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double)
            ' Forwards with userState Nothing.
            Me.fensavo_subtract_from_batchAsync(company_id, company_key, batch_unit_id, dblConsumedQty, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_subtract_from_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double, ByVal userState As Object)
            ' The delegate field is filled on first use and then shared by all calls of this
            ' operation on the instance.
            If (Me.fensavo_subtract_from_batchOperationCompleted Is Nothing) Then
                Me.fensavo_subtract_from_batchOperationCompleted = AddressOf Me.Onfensavo_subtract_from_batchOperationCompleted
            End If
            ' dblConsumedQty is boxed as a Double in fourth position, matching the parameter order
            ' of the synchronous method.
            Me.InvokeAsync("fensavo_subtract_from_batch", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty}, Me.fensavo_subtract_from_batchOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_subtract_from_batchOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome of the subtraction is not reported to the caller.
            If (Not (Me.fensavo_subtract_from_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_subtract_from_batchCompleted(Me, New fensavo_subtract_from_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_subtract_from_batch_3_0_S", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_subtract_from_batch_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double) As String
            ' Same arguments as fensavo_subtract_from_batch, but a separate action chosen only by
            ' this name string.
            Dim results() As Object = Me.Invoke("fensavo_subtract_from_batch_3_0_S", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty})
            ' Returns element 0 as a String, as the other subtract form does, even though the two
            ' actions run separately on the server.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_subtract_from_batch_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string here must match the _3_0_S blocking method. With identical argument
            ' lists, a mix-up would go unnoticed until run time.
            Return Me.BeginInvoke("fensavo_subtract_from_batch_3_0_S", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_subtract_from_batch_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Collects the String reply, or throws the request's error.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_subtract_from_batch_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double)
            ' Forwards with userState Nothing to the overload that starts the call.
            Me.fensavo_subtract_from_batch_3_0_SAsync(company_id, company_key, batch_unit_id, dblConsumedQty, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_subtract_from_batch_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_unit_id As String, ByVal dblConsumedQty As Double, ByVal userState As Object)
            ' This field is separate from the one used by fensavo_subtract_from_batch, so the two
            ' operations complete through different events.
            If (Me.fensavo_subtract_from_batch_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_subtract_from_batch_3_0_SOperationCompleted = AddressOf Me.Onfensavo_subtract_from_batch_3_0_SOperationCompleted
            End If
            Me.InvokeAsync("fensavo_subtract_from_batch_3_0_S", New Object() {company_id, company_key, batch_unit_id, dblConsumedQty}, Me.fensavo_subtract_from_batch_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_subtract_from_batch_3_0_SOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_subtract_from_batch_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_subtract_from_batch_3_0_SCompleted(Me, New fensavo_subtract_from_batch_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so the request body is only the empty wrapper element for this
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_get_signed_in_at_Monitor", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_signed_in_at_Monitor() As System.Data.DataSet
            ' New Object(-1) {} is an empty array: -1 is the upper bound, so the array has zero
            ' elements, which matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_signed_in_at_Monitor", New Object(-1) {})
            ' The reply is deserialized into a DataSet. CType throws InvalidCastException if
            ' element 0 holds another type, and a nil reply gives Nothing, so callers should test
            ' for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_signed_in_at_Monitor(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The empty argument array is still required; passing Nothing instead of a zero-length
            ' array is not the same request.
            Return Me.BeginInvoke("fensavo_get_signed_in_at_Monitor", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_signed_in_at_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from index 0, with the same Nothing case as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_signed_in_at_MonitorAsync()
            ' Forwards with userState Nothing to the overload that holds the setup logic.
            Me.fensavo_get_signed_in_at_MonitorAsync(Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_signed_in_at_MonitorAsync(ByVal userState As Object)
            ' Created once per instance. Repeated polls through this method all complete through
            ' the same handler.
            If (Me.fensavo_get_signed_in_at_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_signed_in_at_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_signed_in_at_MonitorOperationCompleted
            End If
            ' The same empty argument array as the blocking and Begin forms, so all three send an
            ' identical request.
            Me.InvokeAsync("fensavo_get_signed_in_at_Monitor", New Object(-1) {}, Me.fensavo_get_signed_in_at_MonitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_signed_in_at_MonitorOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the returned DataSet is never handed to anyone.
            If (Not (Me.fensavo_get_signed_in_at_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_signed_in_at_MonitorCompleted(Me, New fensavo_get_signed_in_at_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_get_signed_in_at_Monitor_3_0", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_signed_in_at_Monitor_3_0(ByVal strCaller_info As String) As System.Data.DataSet
            ' strCaller_info is the only value sent, as a single child element of that name.
            ' Nothing and "" are both forwarded without a check.
            Dim results() As Object = Me.Invoke("fensavo_get_signed_in_at_Monitor_3_0", New Object() {strCaller_info})
            ' The reply at index 0 is cast to DataSet, so a reply of any other type fails here
            ' with InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_signed_in_at_Monitor_3_0(ByVal strCaller_info As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the one string argument, with callback and asyncState kept on the client.
            Return Me.BeginInvoke("fensavo_get_signed_in_at_Monitor_3_0", New Object() {strCaller_info}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_signed_in_at_Monitor_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet, or throws the request's error, when the matching Begin call is
            ' ended.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_signed_in_at_Monitor_3_0Async(ByVal strCaller_info As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_signed_in_at_Monitor_3_0Async(strCaller_info, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_signed_in_at_Monitor_3_0Async(ByVal strCaller_info As String, ByVal userState As Object)
            ' This operation keeps its own delegate field, separate from the one for
            ' fensavo_get_signed_in_at_Monitor.
            If (Me.fensavo_get_signed_in_at_Monitor_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_signed_in_at_Monitor_3_0OperationCompleted = AddressOf Me.Onfensavo_get_signed_in_at_Monitor_3_0OperationCompleted
            End If
            ' Wraps strCaller_info in a one-element array, matching the parameter list of the
            ' synchronous method.
            Me.InvokeAsync("fensavo_get_signed_in_at_Monitor_3_0", New Object() {strCaller_info}, Me.fensavo_get_signed_in_at_Monitor_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_signed_in_at_Monitor_3_0OperationCompleted(ByVal arg As Object)
            ' The event fires only when a handler is attached; otherwise the DataSet result is
            ' dropped.
            If (Not (Me.fensavo_get_signed_in_at_Monitor_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_signed_in_at_Monitor_3_0Completed(Me, New fensavo_get_signed_in_at_Monitor_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.company.example/ws/Service1/fensavo_get_signed_in_at_Fensavo", RequestNamespace:="http://www.company.example/ws/Service1", ResponseNamespace:="http://www.company.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_signed_in_at_Fensavo(ByVal company_id As String) As System.Data.DataSet
            ' company_id is sent alone, without company_key, as the single parameter of this
            ' operation.
            Dim results() As Object = Me.Invoke("fensavo_get_signed_in_at_Fensavo", New Object() {company_id})
            ' A DataSet is expected at index 0. Nothing comes back if the reply carries a nil
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_signed_in_at_Fensavo(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same single-argument array as the blocking form, plus the client-side callback
            ' and asyncState.
            Return Me.BeginInvoke("fensavo_get_signed_in_at_Fensavo", New Object() {company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_signed_in_at_Fensavo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call started by the matching Begin method on this instance and returns its
            ' DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_signed_in_at_FensavoAsync(ByVal company_id As String)
            ' Forwards company_id with userState Nothing. Because no userState is given,
            ' overlapping calls cannot be cancelled one at a time.
            Me.fensavo_get_signed_in_at_FensavoAsync(company_id, Nothing)
        End Sub
        
    End Class
    
End Namespace
