' Client-side calls to a remote SOAP service that return scrap counts, printers, setup types,
' company and e-mail lists, and week data for a date range. Each operation comes in up to four
' forms: a blocking call, a Begin/End pair, and an event-based Async call. All of them pass the
' same positional argument array to the SoapHttpClientProtocol base class. An Async call ends in a
' private On…OperationCompleted handler, which re-raises it as a typed Completed event. Each
' operation keeps its own delegate field, created on the first Async call and then reused. Every
' function returns element 0 of the result array, cast to Double or DataSet.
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
        ''' Event-based call of fensavo_used_setup_time_3_0_A. It sends six string arguments and
        ''' reports completion only through the matching Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_used_setup_time_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal p_order As String, ByVal userState As Object)
            ' The field is Nothing until the first Async call and then holds one delegate for the
            ' rest of the object's life. Later calls reuse it instead of allocating a new one each
            ' time.
            If (Me.fensavo_used_setup_time_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_used_setup_time_3_0_AOperationCompleted = AddressOf Me.Onfensavo_used_setup_time_3_0_AOperationCompleted
            End If
            ' There are six arguments, so the array holds indexes 0 to 5. The order must match the
            ' operation's declared parameter order, because the base class pairs array entries
            ' with parameters by position and names each XML child element after the paired
            ' parameter.
            Me.InvokeAsync("fensavo_used_setup_time_3_0_A", New Object() {company_id, company_key, card_no, stop_reason, location, p_order}, Me.fensavo_used_setup_time_3_0_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per started call, whether it succeeded, failed or was cancelled.
        ''' InvokeAsync delivers it through the AsyncOperation captured at the start of the call, so
        ''' in an application with a synchronization context, such as a UI thread, it runs on that
        ''' context.
        ''' </summary>
        Private Sub Onfensavo_used_setup_time_3_0_AOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the Completed event stays Nothing while no handler is
            ' attached. In that case the outcome, including any error, is dropped without notice,
            ' so handlers must be subscribed before the reply arrives.
            If (Not (Me.fensavo_used_setup_time_3_0_ACompletedEvent) Is Nothing) Then
                ' arg is typed Object only because the callback delegate takes Object. The base
                ' class passes an InvokeCompletedEventArgs here, so the cast matches what it hands
                ' in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values and Error holds any exception,
                ' which is never thrown on this path. UserState is the object given to the Async
                ' call, passed back unchanged so handlers can match completions to requests when
                ' several calls are in flight.
                RaiseEvent fensavo_used_setup_time_3_0_ACompleted(Me, New fensavo_used_setup_time_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction header and the request and response namespaces.
        ''' With Literal use and Wrapped style, the body is one element named after the operation
        ''' with a child element per parameter, so renaming a parameter here changes the XML the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_scraps", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_scraps(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Double) As Double
            ' Invoke blocks the calling thread until the reply arrives or the Timeout property
            ' runs out, and a SOAP fault comes back as a thrown SoapException. The string must
            ' equal this method's own name, because the base class finds the attribute above by
            ' that name.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_scraps", New Object() {company_id, company_key, card_no})
            ' results(0) is the single return value. Under CType, an element that deserializes to
            ' Nothing converts to 0, so a caller sees 0 both for a zero count and for an empty
            ' reply.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Returns at once with an IAsyncResult. The callback, if given, runs when the reply is in,
        ''' and asyncState travels on the IAsyncResult for the callback to read. Each Begin call
        ''' needs a matching End call to obtain the value or the error.
        ''' </summary>
        Public Function Beginfensavo_get_number_of_scraps(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The method name passed here is the blocking method's name, not this one's, because
            ' the SOAP metadata is read from the attribute on the blocking method.
            Return Me.BeginInvoke("fensavo_get_number_of_scraps", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must come from Beginfensavo_get_number_of_scraps. EndInvoke waits if the
        ''' call is still running and rethrows any failure, so errors from the Begin path surface
        ''' here rather than in the callback.
        ''' </summary>
        Public Function Endfensavo_get_number_of_scraps(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This uses the same conversion as the blocking form, so both paths return the same
            ' Double for the same reply.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. That suits a single outstanding call whose
        ''' handler has no need to tell requests apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_number_of_scrapsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Double)
            Me.fensavo_get_number_of_scrapsAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_scrapsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Double, ByVal userState As Object)
            ' Each operation has its own delegate field, so a completion of this operation never
            ' reaches the handler of fensavo_get_number_of_scraps_2_5 or any other operation.
            If (Me.fensavo_get_number_of_scrapsOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_scrapsOperationCompleted = AddressOf Me.Onfensavo_get_number_of_scrapsOperationCompleted
            End If
            ' Returns before the reply exists. The number reaches the caller only through the
            ' fensavo_get_number_of_scrapsCompleted event, and an exception from the call arrives
            ' as the event's error rather than being thrown here.
            Me.InvokeAsync("fensavo_get_number_of_scraps", New Object() {company_id, company_key, card_no}, Me.fensavo_get_number_of_scrapsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_scrapsOperationCompleted(ByVal arg As Object)
            ' The subscriber check happens at completion time, not at call time, so a handler
            ' attached after the Async call but before the reply still receives it.
            If (Not (Me.fensavo_get_number_of_scrapsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The positional results array is passed into the typed args object, and reading
                ' the Double out of it is left to that class.
                RaiseEvent fensavo_get_number_of_scrapsCompleted(Me, New fensavo_get_number_of_scrapsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate operation from fensavo_get_number_of_scraps, not an overload. Here
        ''' card_no travels as a string, while there it is a Double. Each operation name has its own
        ''' parameter types on the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_scraps_2_5", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_scraps_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
            ' The client does not convert card_no. The string goes out exactly as passed, so any
            ' trimming or formatting of the card number is up to the caller.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_scraps_2_5", New Object() {company_id, company_key, card_no})
            ' As with the Double-parameter operation, a reply element that deserializes to Nothing
            ' converts to 0 here.
            Return CType(results(0),Double)
        End Function
        
        Public Function Beginfensavo_get_number_of_scraps_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This passes the same three-element array as the blocking call, with card_no still a
            ' string in position 2.
            Return Me.BeginInvoke("fensavo_get_number_of_scraps_2_5", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_number_of_scraps_2_5(ByVal asyncResult As System.IAsyncResult) As Double
            ' Waits for completion if needed and rethrows any call failure before the cast runs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub fensavo_get_number_of_scraps_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' This overload supplies Nothing for userState and otherwise behaves like the
            ' four-argument overload.
            Me.fensavo_get_number_of_scraps_2_5Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_scraps_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_number_of_scraps_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_scraps_2_5OperationCompleted = AddressOf Me.Onfensavo_get_number_of_scraps_2_5OperationCompleted
            End If
            ' Both this operation and fensavo_get_number_of_scraps reach the wire through
            ' InvokeAsync. Only the name string and the type of card_no differ, so the name string
            ' decides which service method runs.
            Me.InvokeAsync("fensavo_get_number_of_scraps_2_5", New Object() {company_id, company_key, card_no}, Me.fensavo_get_number_of_scraps_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_scraps_2_5OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of this call is discarded, just as it is for every
            ' other operation in the class.
            If (Not (Me.fensavo_get_number_of_scraps_2_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_number_of_scraps_2_5Completed(Me, New fensavo_get_number_of_scraps_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This attribute differs from the others only in the operation name in the action. The
        ''' namespaces, use and style are the same across the class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_printer", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_printer(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent, as a two-element array in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_printer", New Object() {company_id, company_key})
            ' The reply is rebuilt as a DataSet from the schema and data the service returns. If
            ' results(0) is Nothing the cast yields Nothing, so callers should check it before
            ' reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_printer(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns an IAsyncResult. The DataSet becomes available only
            ' through Endfensavo_get_printer.
            Return Me.BeginInvoke("fensavo_get_printer", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_printer(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the call failed, EndInvoke throws here, and the DataSet cast after it is never
            ' reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_printerAsync(ByVal company_id As String, ByVal company_key As String)
            ' This overload delegates with userState set to Nothing.
            Me.fensavo_get_printerAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_printerAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created lazily on the first Async call and then kept, which is why
            ' the handler method is never wired up in a constructor.
            If (Me.fensavo_get_printerOperationCompleted Is Nothing) Then
                Me.fensavo_get_printerOperationCompleted = AddressOf Me.Onfensavo_get_printerOperationCompleted
            End If
            ' The positional array here must stay identical to the one in fensavo_get_printer.
            ' Both describe the same operation, and a different order would send values under the
            ' wrong element names.
            Me.InvokeAsync("fensavo_get_printer", New Object() {company_id, company_key}, Me.fensavo_get_printerOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_printerOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to fensavo_get_printerCompleted, the returned DataSet is
            ' built and then dropped.
            If (Not (Me.fensavo_get_printerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_printerCompleted(Me, New fensavo_get_printerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation, fensavo_get_setup_types_16_1_15 and fensavo_get_setup_types_3_0_I all
        ''' take the same two strings. Only the operation name selects which one the service runs,
        ''' so copying one call to another needs just the names changed, in the attribute and in
        ''' every string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_setup_types", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The reply alone decides which tables and columns come back. The client neither
            ' inspects nor validates the DataSet's shape, so code reading it depends on what the
            ' service sends.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_types", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The method name string must match the blocking method exactly. A typo here would fail at
        ''' run time when the base class looks up the metadata, not at compile time.
        ''' </summary>
        Public Function Beginfensavo_get_setup_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setup_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_setup_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This applies the same cast as the blocking form, including Nothing for an empty
            ' reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_setup_typesAsync(ByVal company_id As String, ByVal company_key As String)
            ' This overload supplies Nothing for userState so callers with no state can omit it.
            Me.fensavo_get_setup_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_setup_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_typesOperationCompleted = AddressOf Me.Onfensavo_get_setup_typesOperationCompleted
            End If
            ' Returns immediately, and the DataSet arrives only through
            ' fensavo_get_setup_typesCompleted.
            Me.InvokeAsync("fensavo_get_setup_types", New Object() {company_id, company_key}, Me.fensavo_get_setup_typesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setup_typesOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. Otherwise the
            ' completion ends here.
            If (Not (Me.fensavo_get_setup_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setup_typesCompleted(Me, New fensavo_get_setup_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_setup_types_16_1_15", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_types_16_1_15(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The request array and the return cast match fensavo_get_setup_types. Only the
            ' operation name sent to the service differs.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_types_16_1_15", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_setup_types_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setup_types_16_1_15", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_setup_types_16_1_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure of the call, and on success the first result is cast
            ' to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_setup_types_16_1_15Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setup_types_16_1_15Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_setup_types_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_types_16_1_15OperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_types_16_1_15OperationCompleted = AddressOf Me.Onfensavo_get_setup_types_16_1_15OperationCompleted
            End If
            ' This operation has its own delegate field, so its completions go only to the
            ' fensavo_get_setup_types_16_1_15Completed handlers.
            Me.InvokeAsync("fensavo_get_setup_types_16_1_15", New Object() {company_id, company_key}, Me.fensavo_get_setup_types_16_1_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setup_types_16_1_15OperationCompleted(ByVal arg As Object)
            ' Completions are dropped when the event has no subscribers.
            If (Not (Me.fensavo_get_setup_types_16_1_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setup_types_16_1_15Completed(Me, New fensavo_get_setup_types_16_1_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_setup_types_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_types_3_0_I(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This is the third operation in the setup-types group. Its wire shape is identical to
            ' the other two apart from the operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_types_3_0_I", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_setup_types_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState pass straight through to BeginInvoke, so the
            ' IAsyncResult exposes asyncState unchanged.
            Return Me.BeginInvoke("fensavo_get_setup_types_3_0_I", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_setup_types_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_setup_types_3_0_IAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setup_types_3_0_IAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_setup_types_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_types_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_types_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_setup_types_3_0_IOperationCompleted
            End If
            ' Errors on this path arrive in the event args and are never thrown from this method.
            Me.InvokeAsync("fensavo_get_setup_types_3_0_I", New Object() {company_id, company_key}, Me.fensavo_get_setup_types_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setup_types_3_0_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_setup_types_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setup_types_3_0_ICompleted(Me, New fensavo_get_setup_types_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_company_list and fensavo_get_company_list_2_6_I share a signature. Callers
        ''' pick the operation by name, not by argument type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_list", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The blocking call sends two strings and returns the first result as a DataSet, or
            ' Nothing when that element is empty.
            Dim results() As Object = Me.Invoke("fensavo_get_company_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this with Endfensavo_get_company_list on the returned IAsyncResult to collect
            ' the DataSet or the failure.
            Return Me.BeginInvoke("fensavo_get_company_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_listAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_listOperationCompleted = AddressOf Me.Onfensavo_get_company_listOperationCompleted
            End If
            ' The outcome is delivered through fensavo_get_company_listCompleted, which is raised
            ' only if a handler is attached.
            Me.InvokeAsync("fensavo_get_company_list", New Object() {company_id, company_key}, Me.fensavo_get_company_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_listCompleted(Me, New fensavo_get_company_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_list_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_list_2_6_I(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the operation name differs from fensavo_get_company_list, in the attribute
            ' action and in this string, so both must change together.
            Dim results() As Object = Me.Invoke("fensavo_get_company_list_2_6_I", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_list_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_list_2_6_I", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_list_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_list_2_6_IAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_list_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_list_2_6_IOperationCompleted = AddressOf Me.Onfensavo_get_company_list_2_6_IOperationCompleted
            End If
            ' The delegate field here is separate from the one for fensavo_get_company_list, so
            ' concurrent calls to the two operations complete to their own events.
            Me.InvokeAsync("fensavo_get_company_list_2_6_I", New Object() {company_id, company_key}, Me.fensavo_get_company_list_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_list_2_6_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_list_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_list_2_6_ICompleted(Me, New fensavo_get_company_list_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_email_list", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_email_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This operation sends only company_id and company_key, while its _2_6_I counterpart
            ' also sends a third string.
            Dim results() As Object = Me.Invoke("fensavo_get_company_email_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_email_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_email_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_email_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_email_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_email_listAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_email_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_email_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_email_listOperationCompleted = AddressOf Me.Onfensavo_get_company_email_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_company_email_list", New Object() {company_id, company_key}, Me.fensavo_get_company_email_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_email_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_email_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_email_listCompleted(Me, New fensavo_get_company_email_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_email_list_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_email_list_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String) As System.Data.DataSet
            ' The array is positional, so support_company_id must stay third. Swapping it with
            ' company_key would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_company_email_list_2_6_I", New Object() {company_id, company_key, support_company_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_company_email_list_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the same three-element array as the blocking call, in the same order.
            Return Me.BeginInvoke("fensavo_get_company_email_list_2_6_I", New Object() {company_id, company_key, support_company_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_email_list_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_company_email_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String)
            ' This overload passes Nothing as userState and keeps all three operation arguments in
            ' their places.
            Me.fensavo_get_company_email_list_2_6_IAsync(company_id, company_key, support_company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_email_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal userState As Object)
            If (Me.fensavo_get_company_email_list_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_email_list_2_6_IOperationCompleted = AddressOf Me.Onfensavo_get_company_email_list_2_6_IOperationCompleted
            End If
            ' Returns before the reply exists. The DataSet and any error reach callers only
            ' through fensavo_get_company_email_list_2_6_ICompleted.
            Me.InvokeAsync("fensavo_get_company_email_list_2_6_I", New Object() {company_id, company_key, support_company_id}, Me.fensavo_get_company_email_list_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_email_list_2_6_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_email_list_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_email_list_2_6_ICompleted(Me, New fensavo_get_company_email_list_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_number_of_sys_week", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_sys_week(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' start_date and stop_date are plain strings sent unchanged. The client neither parses
            ' nor validates them, and neither does it check that start_date comes before
            ' stop_date, so their format is the caller's concern.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_sys_week", New Object() {company_id, company_key, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_number_of_sys_week(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the four strings in the same order as the blocking call. Reordering the
            ' dates here would swap the range the service receives.
            Return Me.BeginInvoke("fensavo_get_number_of_sys_week", New Object() {company_id, company_key, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_number_of_sys_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any call failure. Otherwise the first result is cast to DataSet,
            ' giving Nothing for an empty reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_number_of_sys_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String)
            ' This overload supplies Nothing for userState and forwards the dates unchanged.
            Me.fensavo_get_number_of_sys_weekAsync(company_id, company_key, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_sys_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_get_number_of_sys_weekOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_sys_weekOperationCompleted = AddressOf Me.Onfensavo_get_number_of_sys_weekOperationCompleted
            End If
            ' The request starts here and the method returns at once, with the result delivered
            ' later through the typed Completed event.
            Me.InvokeAsync("fensavo_get_number_of_sys_week", New Object() {company_id, company_key, start_date, stop_date}, Me.fensavo_get_number_of_sys_weekOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_sys_weekOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_number_of_sys_weekCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the full positional results array together with the
                ' error, cancellation flag and userState from the base class.
                RaiseEvent fensavo_get_number_of_sys_weekCompleted(Me, New fensavo_get_number_of_sys_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
