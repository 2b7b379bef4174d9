' Gives callers typed access to eleven remote SOAP operations. Each operation can be called in
' three ways, and all of them go through the base SoapHttpClientProtocol: a blocking call through
' Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based call through
' InvokeAsync. Only the blocking method of each operation carries the SOAP attribute. The other
' forms pass the same operation name string, which the base class uses to find that method and its
' wire settings, so the string and the method name must stay identical. Arguments go out as an
' object array in parameter order, and element 0 of the reply is cast to String or DataSet. For
' event-based calls, each operation keeps one completion delegate in a field, built on first use;
' it unwraps the base class's completion arguments and raises a typed event only when a handler is
' attached.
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
        ''' This attribute sets the SOAPAction header and the namespaces the server expects. With
        ''' Literal use and Wrapped style, the arguments travel as child elements of one wrapper
        ''' element named after the operation. Each element takes its parameter's name, so renaming
        ''' company_id, company_key or jalvonor changes the message on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_16_1_14", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_16_1_14(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            ' Invoke blocks until the response arrives, writes the array elements in order as the
            ' wrapper's children, and returns the decoded response parts. A SOAP fault or
            ' transport failure is thrown from here as an exception, so the cast below is never
            ' reached in that case.
            Dim results() As Object = Me.Invoke("fensavo_receive_data_16_1_14", New Object() {company_id, company_key, jalvonor})
            ' Index 0 holds the operation's return value; with no ByRef parameters declared, there
            ' are no further elements. Under Option Strict Off, CType on a Nothing element yields
            ' a Nothing string rather than throwing, so callers should allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns a handle. It needs no attribute of
        ''' its own because the name string makes the base class reuse the settings declared on
        ''' fensavo_receive_data_16_1_14. The handle must later be passed to
        ''' Endfensavo_receive_data_16_1_14, and callback, when given, runs once the response is in.
        ''' </summary>
        Public Function Beginfensavo_receive_data_16_1_14(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_data_16_1_14", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_16_1_14(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any failure from the
            ' exchange. Errors from a Begin call therefore surface here, not when the Begin method
            ' returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_16_1_14Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            ' Passing Nothing as userState means the completion event carries no caller token for
            ' telling this call apart from other calls of the same operation.
            Me.fensavo_receive_data_16_1_14Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_data_16_1_14Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            ' The completion delegate is created once and kept in a field, so later calls reuse it
            ' instead of allocating a new delegate for each request.
            If (Me.fensavo_receive_data_16_1_14OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_16_1_14OperationCompleted = AddressOf Me.Onfensavo_receive_data_16_1_14OperationCompleted
            End If
            ' InvokeAsync returns at once. The delegate later runs with the completion arguments,
            ' posted through the synchronization context that was current at this call, so in a UI
            ' application the event arrives on the calling thread. A non-Nothing userState must
            ' differ from that of any call of this client still pending, or the base class rejects
            ' it.
            Me.InvokeAsync("fensavo_receive_data_16_1_14", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_16_1_14OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_16_1_14OperationCompleted(ByVal arg As Object)
            ' The event's implicit backing field is Nothing while no handler is attached. Testing
            ' it skips building the typed arguments, so a completion with no subscriber, including
            ' a failed one, is dropped without any notice.
            If (Not (Me.fensavo_receive_data_16_1_14CompletedEvent) Is Nothing) Then
                ' The base class hands this delegate its completion arguments boxed as Object, so
                ' the cast recovers the InvokeCompletedEventArgs it created.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A failure is
                ' delivered through Error rather than thrown, so handlers need to look at Error
                ' and Cancelled before using the result.
                RaiseEvent fensavo_receive_data_16_1_14Completed(Me, New fensavo_receive_data_16_1_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list matches fensavo_receive_data_16_1_14 exactly. On the wire the two
        ''' differ only in the operation name used for the SOAPAction and the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_16_1_19", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_16_1_19(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            ' Same blocking path as the other receive_data calls: the three strings go out in
            ' order, and a fault is thrown instead of returned.
            Dim results() As Object = Me.Invoke("fensavo_receive_data_16_1_19", New Object() {company_id, company_key, jalvonor})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_16_1_19(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string, not the Begin method's own name, selects which attributed method
            ' supplies the SOAP settings. If this block were copied for another operation without
            ' changing the string, it would call the wrong remote operation.
            Return Me.BeginInvoke("fensavo_receive_data_16_1_19", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_16_1_19(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks the caller if the request started by Beginfensavo_receive_data_16_1_19 has
            ' not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_16_1_19Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            Me.fensavo_receive_data_16_1_19Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_data_16_1_19Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            ' There is one delegate field per operation, so concurrent
            ' fensavo_receive_data_16_1_19Async calls share it and are told apart only by their
            ' userState values.
            If (Me.fensavo_receive_data_16_1_19OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_16_1_19OperationCompleted = AddressOf Me.Onfensavo_receive_data_16_1_19OperationCompleted
            End If
            Me.InvokeAsync("fensavo_receive_data_16_1_19", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_16_1_19OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_16_1_19OperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the outcome of the request, whether a result or an
            ' error, is never observed by any caller.
            If (Not (Me.fensavo_receive_data_16_1_19CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_data_16_1_19Completed(Me, New fensavo_receive_data_16_1_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Arguments are matched to elements by position. Swapping company_key and jalvonor in the
        ''' arrays below would put each value under the other's element name without any
        ''' compile-time error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_16_1_63", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_16_1_63(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            Dim results() As Object = Me.Invoke("fensavo_receive_data_16_1_63", New Object() {company_id, company_key, jalvonor})
            ' Cast of the first reply part; a Nothing part gives a Nothing string here rather than
            ' an exception.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_16_1_63(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_data_16_1_63", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_16_1_63(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the handle returned by Beginfensavo_receive_data_16_1_63; each handle
            ' is completed by exactly one End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_16_1_63Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            Me.fensavo_receive_data_16_1_63Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls can be pending at once. Giving each a distinct userState lets the event
        ''' handler match every completion to the request that produced it.
        ''' </summary>
        Public Overloads Sub fensavo_receive_data_16_1_63Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            If (Me.fensavo_receive_data_16_1_63OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_16_1_63OperationCompleted = AddressOf Me.Onfensavo_receive_data_16_1_63OperationCompleted
            End If
            Me.InvokeAsync("fensavo_receive_data_16_1_63", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_16_1_63OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_16_1_63OperationCompleted(ByVal arg As Object)
            ' The typed event fires only while a handler is attached; a handler added after the
            ' response has arrived does not see that completion.
            If (Not (Me.fensavo_receive_data_16_1_63CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_data_16_1_63Completed(Me, New fensavo_receive_data_16_1_63CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-string receive_data operation. It shares the wrapper layout of the ones
        ''' above and differs only in its SOAPAction and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_16_1_70", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_16_1_70(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            Dim results() As Object = Me.Invoke("fensavo_receive_data_16_1_70", New Object() {company_id, company_key, jalvonor})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_16_1_70(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may be Nothing; the caller then has to detect completion through the
            ' returned handle before calling Endfensavo_receive_data_16_1_70.
            Return Me.BeginInvoke("fensavo_receive_data_16_1_70", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_16_1_70(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_16_1_70Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            Me.fensavo_receive_data_16_1_70Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_data_16_1_70Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            ' The delegate field starts out Nothing and is filled on the first event-based call.
            ' Every later fensavo_receive_data_16_1_70Async call reuses that same delegate.
            If (Me.fensavo_receive_data_16_1_70OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_16_1_70OperationCompleted = AddressOf Me.Onfensavo_receive_data_16_1_70OperationCompleted
            End If
            Me.InvokeAsync("fensavo_receive_data_16_1_70", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_16_1_70OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_16_1_70OperationCompleted(ByVal arg As Object)
            ' The completion arguments below are built only when at least one handler is
            ' subscribed.
            If (Not (Me.fensavo_receive_data_16_1_70CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_data_16_1_70Completed(Me, New fensavo_receive_data_16_1_70CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as the other receive_data operations: three string elements inside one
        ''' wrapper named after this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_16_1_98", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String) As String
            Dim results() As Object = Me.Invoke("fensavo_receive_data_16_1_98", New Object() {company_id, company_key, jalvonor})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_receive_data_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_data_16_1_98", New Object() {company_id, company_key, jalvonor}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_receive_data_16_1_98(ByVal asyncResult As System.IAsyncResult) As String
            ' A failure raised during the asynchronous exchange is rethrown from this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_receive_data_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String)
            Me.fensavo_receive_data_16_1_98Async(company_id, company_key, jalvonor, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_data_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal jalvonor As String, ByVal userState As Object)
            ' The field is shared by every call on this client instance, which is why the delegate
            ' is created only when still Nothing.
            If (Me.fensavo_receive_data_16_1_98OperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_16_1_98OperationCompleted = AddressOf Me.Onfensavo_receive_data_16_1_98OperationCompleted
            End If
            Me.InvokeAsync("fensavo_receive_data_16_1_98", New Object() {company_id, company_key, jalvonor}, Me.fensavo_receive_data_16_1_98OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_data_16_1_98OperationCompleted(ByVal arg As Object)
            ' Error and Cancelled are passed through to the typed event rather than thrown here.
            If (Not (Me.fensavo_receive_data_16_1_98CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_data_16_1_98Completed(Me, New fensavo_receive_data_16_1_98CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the receive_data operations, this one sends only company_id and machine_id, so
        ''' the request wrapper has two child elements and carries no company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_new_planned_work_order_batch_done", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_new_planned_work_order_batch_done(ByVal company_id As String, ByVal machine_id As String) As String
            ' The two strings are sent in the order listed, matching the parameters of this
            ' method.
            Dim results() As Object = Me.Invoke("fensavo_new_planned_work_order_batch_done", New Object() {company_id, machine_id})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_new_planned_work_order_batch_done(ByVal company_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_new_planned_work_order_batch_done", New Object() {company_id, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_new_planned_work_order_batch_done(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the same String as the blocking form, once the request started by
            ' Beginfensavo_new_planned_work_order_batch_done is complete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_new_planned_work_order_batch_doneAsync(ByVal company_id As String, ByVal machine_id As String)
            Me.fensavo_new_planned_work_order_batch_doneAsync(company_id, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_new_planned_work_order_batch_doneAsync(ByVal company_id As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_new_planned_work_order_batch_doneOperationCompleted Is Nothing) Then
                Me.fensavo_new_planned_work_order_batch_doneOperationCompleted = AddressOf Me.Onfensavo_new_planned_work_order_batch_doneOperationCompleted
            End If
            ' The argument array for the event-based form must list the same values in the same
            ' order as the blocking call, because the base class maps it onto that method's
            ' parameters.
            Me.InvokeAsync("fensavo_new_planned_work_order_batch_done", New Object() {company_id, machine_id}, Me.fensavo_new_planned_work_order_batch_doneOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_new_planned_work_order_batch_doneOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments when no handler is attached.
            If (Not (Me.fensavo_new_planned_work_order_batch_doneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_new_planned_work_order_batch_doneCompleted(Me, New fensavo_new_planned_work_order_batch_doneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet, which the base class builds from the response element. The tables and
        ''' columns it holds therefore depend entirely on what the server sends, and this proxy
        ''' imposes no schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_scrap_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_scrap_reason(ByVal company_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_object_scrap_reason", New Object() {company_id})
            ' A reply without the result element yields Nothing here, so callers should check for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_scrap_reason(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_scrap_reason", New Object() {company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_scrap_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking form, applied once EndInvoke has waited for the
            ' exchange and rethrown any failure.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_scrap_reasonAsync(ByVal company_id As String)
            Me.fensavo_get_object_scrap_reasonAsync(company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_scrap_reasonAsync(ByVal company_id As String, ByVal userState As Object)
            ' The delegate is created once per client instance and then reused for every request
            ' of this operation.
            If (Me.fensavo_get_object_scrap_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_scrap_reasonOperationCompleted = AddressOf Me.Onfensavo_get_object_scrap_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_scrap_reason", New Object() {company_id}, Me.fensavo_get_object_scrap_reasonOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_scrap_reasonOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the DataSet from the completed call is never handed on.
            If (Not (Me.fensavo_get_object_scrap_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_scrap_reasonCompleted(Me, New fensavo_get_object_scrap_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes company_key as a second argument, so this operation's wrapper has two child
        ''' elements while fensavo_get_object_scrap_reason has only company_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_scrap_reason_2_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_scrap_reason_2_2(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_object_scrap_reason_2_2", New Object() {company_id, company_key})
            ' The result is cast straight to DataSet; if the first reply part were of any other
            ' type, the cast would throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_scrap_reason_2_2(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_scrap_reason_2_2", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_scrap_reason_2_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Must receive the handle from Beginfensavo_get_object_scrap_reason_2_2 and blocks
            ' until that request has finished.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_scrap_reason_2_2Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_scrap_reason_2_2Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_scrap_reason_2_2Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_object_scrap_reason_2_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_object_scrap_reason_2_2OperationCompleted = AddressOf Me.Onfensavo_get_object_scrap_reason_2_2OperationCompleted
            End If
            ' The event-based form sends the same two elements, in the same order, as the blocking
            ' call.
            Me.InvokeAsync("fensavo_get_object_scrap_reason_2_2", New Object() {company_id, company_key}, Me.fensavo_get_object_scrap_reason_2_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_scrap_reason_2_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_scrap_reason_2_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_scrap_reason_2_2Completed(Me, New fensavo_get_object_scrap_reason_2_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds scrap_reason_category as the third element after company_id and company_key. The
        ''' category string is passed through as given, with no check in this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_scrap_reason_per_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_scrap_reason_per_category(ByVal company_id As String, ByVal company_key As String, ByVal scrap_reason_category As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_object_scrap_reason_per_category", New Object() {company_id, company_key, scrap_reason_category})
            ' Any filtering by category happens on the server; the DataSet is returned exactly as
            ' deserialized.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_scrap_reason_per_category(ByVal company_id As String, ByVal company_key As String, ByVal scrap_reason_category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_scrap_reason_per_category", New Object() {company_id, company_key, scrap_reason_category}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_scrap_reason_per_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the exchange started by
            ' Beginfensavo_get_object_scrap_reason_per_category.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_scrap_reason_per_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal scrap_reason_category As String)
            Me.fensavo_get_object_scrap_reason_per_categoryAsync(company_id, company_key, scrap_reason_category, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_object_scrap_reason_per_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal scrap_reason_category As String, ByVal userState As Object)
            If (Me.fensavo_get_object_scrap_reason_per_categoryOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_scrap_reason_per_categoryOperationCompleted = AddressOf Me.Onfensavo_get_object_scrap_reason_per_categoryOperationCompleted
            End If
            ' Three values, in parameter order, become the wrapper's child elements.
            Me.InvokeAsync("fensavo_get_object_scrap_reason_per_category", New Object() {company_id, company_key, scrap_reason_category}, Me.fensavo_get_object_scrap_reason_per_categoryOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_scrap_reason_per_categoryOperationCompleted(ByVal arg As Object)
            ' The typed event is raised only when a handler is attached, so the fetched DataSet is
            ' dropped otherwise.
            If (Not (Me.fensavo_get_object_scrap_reason_per_categoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_scrap_reason_per_categoryCompleted(Me, New fensavo_get_object_scrap_reason_per_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends machine_id as the third element, after company_id and company_key, and returns
        ''' whatever DataSet the server builds for that combination.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history", New Object() {company_id, company_key, machine_id})
            ' A reply without the result element gives Nothing, so callers should test for it
            ' before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrap_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrap_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request started by Beginfensavo_get_scrap_history completes, then
            ' returns its first result part.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrap_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_scrap_historyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scrap_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_scrap_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_historyOperationCompleted = AddressOf Me.Onfensavo_get_scrap_historyOperationCompleted
            End If
            ' The argument order here must stay the same as in the blocking method, because the
            ' base class pairs values with that method's parameters.
            Me.InvokeAsync("fensavo_get_scrap_history", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_scrap_historyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scrap_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_historyCompleted(Me, New fensavo_get_scrap_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with four arguments: card_no is sent as the fourth element,
        ''' after company_id, company_key and machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_history_2_3_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_history_2_3_O(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' All four values go out in order; reordering the array would send each value under
            ' another parameter's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_2_3_O", New Object() {company_id, company_key, machine_id, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrap_history_2_3_O(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_history_2_3_O", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrap_history_2_3_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the exchange, then returns the first reply part.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrap_history_2_3_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_get_scrap_history_2_3_OAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scrap_history_2_3_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Created once per client instance; concurrent calls of this operation share the
            ' delegate and are told apart by userState.
            If (Me.fensavo_get_scrap_history_2_3_OOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_history_2_3_OOperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_2_3_OOperationCompleted
            End If
            ' A non-Nothing userState must be unique among pending calls of this client.
            Me.InvokeAsync("fensavo_get_scrap_history_2_3_O", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_scrap_history_2_3_OOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scrap_history_2_3_OOperationCompleted(ByVal arg As Object)
            ' Completions are forwarded to the typed event only while a handler is attached;
            ' otherwise the result and any error are discarded.
            If (Not (Me.fensavo_get_scrap_history_2_3_OCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_history_2_3_OCompleted(Me, New fensavo_get_scrap_history_2_3_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
