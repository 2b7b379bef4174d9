' Calls remote SOAP operations over HTTP that upload system text and its translations as DataSets,
' close out a synchronization run against an expected record count, fetch a synchronization
' summary, and run lookups keyed by kund_kod, machine_id or part_no. Each operation comes in three
' call styles, all of which end in the SoapHttpClientProtocol base class: a blocking method over
' Invoke, a Begin/End pair over BeginInvoke/EndInvoke, and an event-based Async method over
' InvokeAsync. Only the blocking method carries the SoapDocumentMethod attribute, and the other
' two styles reach that metadata by passing its name as a string. Async completions go through a
' cached delegate field to a private On...OperationCompleted handler, which rewraps the base
' class's InvokeCompletedEventArgs and raises the operation's Completed event. Nothing in the
' class enforces an order between the upload, finish and summary calls, so the caller must
' sequence them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the v20_0_22 translation upload. It runs when InvokeAsync
        ''' finishes, and InvokeAsync posts it through the synchronization context that was captured
        ''' when the call started, so a UI caller gets the event on its own thread.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_translation_v20_0_22OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate that Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and in that case the result is
            ' dropped without raising anything.
            If (Not (Me.fensavo_update_sys_text_translation_v20_0_22CompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so this cast
                ' holds. Its Results array is Nothing when the call failed or was cancelled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged. The typed event
                ' args are expected to expose Results(0) as the operation's return value, so a
                ' subscriber must check Error and Cancelled before reading it.
                RaiseEvent fensavo_update_sys_text_translation_v20_0_22Completed(Me, New fensavo_update_sys_text_translation_v20_0_22CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAP action, request and response namespaces, and literal wrapped style must all match
        ''' the server's contract. With Wrapped style the VB parameter names become the XML element
        ''' names inside the request wrapper, so renaming a parameter changes the wire format and
        ''' the server will no longer match the arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_translation_v20_0_25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sys_text_translation_v20_0_25(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet) As String
            ' Invoke looks up this class's method by the name in the string to find its attribute
            ' and serializer metadata, so the string must stay identical to the method name. The
            ' object array is matched to the parameters by position. The DataSet is serialized as
            ' XML, and the call blocks until the HTTP response arrives or the protocol's Timeout
            ' expires. A SOAP fault comes back as a thrown SoapException.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_translation_v20_0_25", New Object() {company_id, company_key, dsSys_text})
            ' Invoke returns the return value at index 0, followed by any out or ByRef parameters.
            ' This operation has none, so only index 0 is read.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback fires on a
        ''' thread-pool thread, not the caller's context, and asyncState comes back through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_translation_v20_0_25(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_translation_v20_0_25", New Object() {company_id, company_key, dsSys_text}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke blocks
        ''' until the response is in and rethrows any transport error or SOAP fault here, not in
        ''' Begin.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_translation_v20_0_25(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the call cannot later be told
        ''' apart from others in the Completed event or singled out with CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_25Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet)
            Me.fensavo_update_sys_text_translation_v20_0_25Async(company_id, company_key, dsSys_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant: the result arrives through the Completed event rather than a return
        ''' value. The protocol base class rejects a non-Nothing userState that an outstanding call
        ''' is already using, so concurrent calls need distinct state objects.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_25Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created on first use and then kept in the field, so every later call
            ' reuses the same callback instance instead of allocating a new one.
            If (Me.fensavo_update_sys_text_translation_v20_0_25OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_translation_v20_0_25OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_translation_v20_0_25OperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking method, whose
            ' attribute governs serialization. Both overloads funnel into this call.
            Me.InvokeAsync("fensavo_update_sys_text_translation_v20_0_25", New Object() {company_id, company_key, dsSys_text}, Me.fensavo_update_sys_text_translation_v20_0_25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the v20_0_25 translation upload, reached only through the
        ''' delegate cached by the Async method above.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_translation_v20_0_25OperationCompleted(ByVal arg As Object)
            ' Raises nothing when no subscriber is attached, so a fire-and-forget Async call
            ' discards both its result and any error.
            If (Not (Me.fensavo_update_sys_text_translation_v20_0_25CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passing invokeArgs.Error through is the only way a failed Async call reports its
                ' exception. Unlike the blocking and End methods, nothing is thrown.
                RaiseEvent fensavo_update_sys_text_translation_v20_0_25Completed(Me, New fensavo_update_sys_text_translation_v20_0_25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-parameter shape as the translation upload, but it targets its own SOAP action
        ''' and operation name. The server tells the two uploads apart only by this action and name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_v20_0_25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sys_text_v20_0_25(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet) As String
            ' The first two arguments are the same company_id and company_key pair sent with every
            ' call in this file except the cancel-records operation. The DataSet travels in third
            ' position.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_v20_0_25", New Object() {company_id, company_key, dsSys_text})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking counterpart. The request is serialized from the blocking method's metadata,
        ''' located by the name string.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_v20_0_25(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_v20_0_25", New Object() {company_id, company_key, dsSys_text}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from the Begin call above. Any server-side failure
        ''' surfaces as an exception here.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_v20_0_25(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates with userState Nothing, which is fine for a single outstanding call.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_25Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet)
            Me.fensavo_update_sys_text_v20_0_25Async(company_id, company_key, dsSys_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style upload of the system text DataSet. The result string is delivered through
        ''' fensavo_update_sys_text_v20_0_25Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_25Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is cached so repeated uploads share one callback. The unguarded check
            ' can let two threads both assign it, but both assign equivalent delegates to the same
            ' handler.
            If (Me.fensavo_update_sys_text_v20_0_25OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_v20_0_25OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_v20_0_25OperationCompleted
            End If
            ' The operation name here must match the blocking method's name exactly, or
            ' InvokeAsync cannot find the serialization metadata.
            Me.InvokeAsync("fensavo_update_sys_text_v20_0_25", New Object() {company_id, company_key, dsSys_text}, Me.fensavo_update_sys_text_v20_0_25OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion callback to the typed event for the v20_0_25 system
        ''' text upload.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_v20_0_25OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_v20_0_25CompletedEvent) Is Nothing) Then
                ' The cast cannot fail because InvokeAsync always reports completion with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_sys_text_v20_0_25Completed(Me, New fensavo_update_sys_text_v20_0_25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Upload variant that, besides the DataSet, sends start_record_no, end_record_no and
        ''' bolDrop_table, which lets the caller describe which slice of records the DataSet covers.
        ''' Any checks on those values happen on the server, since none are made here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_20_0_22", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sys_text_20_0_22(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean) As String
            ' Six arguments in declaration order. The two Integers and the Boolean are boxed into
            ' the object array and serialized as XML elements named after the parameters.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form carrying the same six values. callback and asyncState are not sent to the
        ''' server.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_20_0_22(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's string result for the range upload. An exception thrown here means
        ''' the request, not just the result, failed.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_20_0_22(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all six values unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_20_0_22Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean)
            Me.fensavo_update_sys_text_20_0_22Async(company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based range upload. When several slices are sent concurrently, give each call its
        ''' own userState so the completions can be matched to their slices.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_20_0_22Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean, ByVal userState As Object)
            ' Creates the callback once per proxy instance and reuses it for every later range
            ' upload.
            If (Me.fensavo_update_sys_text_20_0_22OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_20_0_22OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_20_0_22OperationCompleted
            End If
            ' Array contents and order mirror the blocking method, because InvokeAsync serializes
            ' through that method's metadata.
            Me.InvokeAsync("fensavo_update_sys_text_20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table}, Me.fensavo_update_sys_text_20_0_22OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the range upload. It is raised only for subscribers, and it
        ''' preserves UserState so the caller can tell which slice finished.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_20_0_22OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_20_0_22CompletedEvent) Is Nothing) Then
                ' InvokeCompletedEventArgs carries Results, Error, Cancelled and UserState. All
                ' four are handed to the typed args below.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_sys_text_20_0_22Completed(Me, New fensavo_update_sys_text_20_0_22CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Finishing call for a synchronization run. It sends strRoutine and an expected record
        ''' count, and the server answers with a string. The client does not check the count itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_finish_up_synch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_finish_up_synch(ByVal company_id As String, ByVal company_key As String, ByVal strRoutine As String, ByVal should_contain_no_of_records As Integer) As String
            ' should_contain_no_of_records is boxed as an Integer and sent as-is. Zero or negative
            ' values are not rejected here.
            Dim results() As Object = Me.Invoke("fensavo_finish_up_synch", New Object() {company_id, company_key, strRoutine, should_contain_no_of_records})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the finish call. It returns immediately, and the result must be collected
        ''' with the matching End method.
        ''' </summary>
        Public Function Beginfensavo_finish_up_synch(ByVal company_id As String, ByVal company_key As String, ByVal strRoutine As String, ByVal should_contain_no_of_records As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_finish_up_synch", New Object() {company_id, company_key, strRoutine, should_contain_no_of_records}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the finish call completes, then casts the single return value to String. A
        ''' Nothing result stays Nothing.
        ''' </summary>
        Public Function Endfensavo_finish_up_synch(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState, suited to a single finish call per proxy.
        ''' </summary>
        Public Overloads Sub fensavo_finish_up_synchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strRoutine As String, ByVal should_contain_no_of_records As Integer)
            Me.fensavo_finish_up_synchAsync(company_id, company_key, strRoutine, should_contain_no_of_records, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based finish call. Its Completed event is the signal that the server has processed
        ''' the wrap-up request.
        ''' </summary>
        Public Overloads Sub fensavo_finish_up_synchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strRoutine As String, ByVal should_contain_no_of_records As Integer, ByVal userState As Object)
            ' The callback is cached in its own field, separate from the other operations, so each
            ' operation raises only its own event.
            If (Me.fensavo_finish_up_synchOperationCompleted Is Nothing) Then
                Me.fensavo_finish_up_synchOperationCompleted = AddressOf Me.Onfensavo_finish_up_synchOperationCompleted
            End If
            ' Operation name and argument order must match the blocking fensavo_finish_up_synch.
            Me.InvokeAsync("fensavo_finish_up_synch", New Object() {company_id, company_key, strRoutine, should_contain_no_of_records}, Me.fensavo_finish_up_synchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the finish call. It does nothing when the Completed event has no
        ''' subscriber.
        ''' </summary>
        Private Sub Onfensavo_finish_up_synchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_finish_up_synchCompletedEvent) Is Nothing) Then
                ' This cast relies on InvokeAsync always reporting completion with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_finish_up_synchCompleted(Me, New fensavo_finish_up_synchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two client-side counts, sys_text_translation_count and sys_text_count, and
        ''' receives a summary string. Whatever comparison produces the summary happens on the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sys_text_synch_summary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sys_text_synch_summary(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation_count As Integer, ByVal sys_text_count As Integer) As String
            ' Both counts travel as Integers in the third and fourth positions. Swapping them in
            ' this array would silently send each count under the other's element name only if the
            ' blocking signature were swapped too, so keep them in declaration order.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_text_synch_summary", New Object() {company_id, company_key, sys_text_translation_count, sys_text_count})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form. The two counts are captured into the request at this call, so later changes
        ''' to the caller's variables do not affect it.
        ''' </summary>
        Public Function Beginfensavo_get_sys_text_synch_summary(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation_count As Integer, ByVal sys_text_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_sys_text_synch_summary", New Object() {company_id, company_key, sys_text_translation_count, sys_text_count}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the summary string. Errors from the server are rethrown here.
        ''' </summary>
        Public Function Endfensavo_get_sys_text_synch_summary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so CancelAsync cannot single out this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_sys_text_synch_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation_count As Integer, ByVal sys_text_count As Integer)
            Me.fensavo_get_sys_text_synch_summaryAsync(company_id, company_key, sys_text_translation_count, sys_text_count, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based summary request. The result string arrives through
        ''' fensavo_get_sys_text_synch_summaryCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_sys_text_synch_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation_count As Integer, ByVal sys_text_count As Integer, ByVal userState As Object)
            ' The delegate is created lazily and kept for the lifetime of the proxy instance.
            If (Me.fensavo_get_sys_text_synch_summaryOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_text_synch_summaryOperationCompleted = AddressOf Me.Onfensavo_get_sys_text_synch_summaryOperationCompleted
            End If
            ' Argument order must match the blocking method, or the counts are serialized under
            ' the wrong element names.
            Me.InvokeAsync("fensavo_get_sys_text_synch_summary", New Object() {company_id, company_key, sys_text_translation_count, sys_text_count}, Me.fensavo_get_sys_text_synch_summaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed summary event only when it has listeners.
        ''' </summary>
        Private Sub Onfensavo_get_sys_text_synch_summaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sys_text_synch_summaryCompletedEvent) Is Nothing) Then
                ' Same cast pattern as the other handlers. The Results array is Nothing if Error
                ' is set.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sys_text_synch_summaryCompleted(Me, New fensavo_get_sys_text_synch_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup by kund_kod that returns a whole DataSet rather than a scalar. The response XML
        ''' is deserialized into a new DataSet on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_valraro_kund_art", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_valraro_kund_art(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String) As System.Data.DataSet
            ' kund_kod is sent as a string. An empty or Nothing value is not checked here and
            ' reaches the server as-is.
            Dim results() As Object = Me.Invoke("fensavo_valraro_kund_art", New Object() {company_id, company_key, kund_kod})
            ' CType only casts the deserialized object. If the server returns no DataSet, the
            ' result is Nothing, so callers should check before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the lookup. The DataSet is materialized only when End is called.
        ''' </summary>
        Public Function Beginfensavo_valraro_kund_art(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_valraro_kund_art", New Object() {company_id, company_key, kund_kod}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same cast as the blocking form. A Nothing response yields Nothing.
        ''' </summary>
        Public Function Endfensavo_valraro_kund_art(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState for a single outstanding lookup.
        ''' </summary>
        Public Overloads Sub fensavo_valraro_kund_artAsync(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String)
            Me.fensavo_valraro_kund_artAsync(company_id, company_key, kund_kod, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based lookup. The DataSet is delivered through the Completed event args on the
        ''' caller's synchronization context.
        ''' </summary>
        Public Overloads Sub fensavo_valraro_kund_artAsync(ByVal company_id As String, ByVal company_key As String, ByVal kund_kod As String, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's completion delegate.
            If (Me.fensavo_valraro_kund_artOperationCompleted Is Nothing) Then
                Me.fensavo_valraro_kund_artOperationCompleted = AddressOf Me.Onfensavo_valraro_kund_artOperationCompleted
            End If
            ' Same name string and argument order as the blocking method.
            Me.InvokeAsync("fensavo_valraro_kund_art", New Object() {company_id, company_key, kund_kod}, Me.fensavo_valraro_kund_artOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the kund_kod lookup.
        ''' </summary>
        Private Sub Onfensavo_valraro_kund_artOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_valraro_kund_artCompletedEvent) Is Nothing) Then
                ' Results(0) will hold the DataSet on success. The typed args are given the whole
                ' Results array.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_valraro_kund_artCompleted(Me, New fensavo_valraro_kund_artCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup by machine_id that returns a string. How the returned string is formatted is
        ''' decided entirely by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF287_man_factor_previous_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF287_man_factor_previous_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' machine_id is passed through untouched as the third argument.
            Dim results() As Object = Me.Invoke("fensavo_get_SF287_man_factor_previous_order", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine_id lookup.
        ''' </summary>
        Public Function Beginfensavo_get_SF287_man_factor_previous_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF287_man_factor_previous_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string result, or Nothing if the response held no value.
        ''' </summary>
        Public Function Endfensavo_get_SF287_man_factor_previous_order(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF287_man_factor_previous_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_SF287_man_factor_previous_orderAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based machine_id lookup. Distinct userState objects are needed if several lookups
        ''' are outstanding at once.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF287_man_factor_previous_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use.
            If (Me.fensavo_get_SF287_man_factor_previous_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF287_man_factor_previous_orderOperationCompleted = AddressOf Me.Onfensavo_get_SF287_man_factor_previous_orderOperationCompleted
            End If
            ' The name string must match the blocking method for metadata lookup.
            Me.InvokeAsync("fensavo_get_SF287_man_factor_previous_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_SF287_man_factor_previous_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the machine_id lookup. It raises the typed event only for
        ''' subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_SF287_man_factor_previous_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF287_man_factor_previous_orderCompletedEvent) Is Nothing) Then
                ' The cast always holds for completions produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF287_man_factor_previous_orderCompleted(Me, New fensavo_get_SF287_man_factor_previous_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup by part_no whose result is an Integer, unlike the string-returning operations
        ''' around it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF288_infotext", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF288_infotext(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As Integer
            ' part_no is sent as a string. Its format is not checked here.
            Dim results() As Object = Me.Invoke("fensavo_get_SF288_infotext", New Object() {company_id, company_key, part_no})
            ' With Option Strict Off, CType of an Object that is Nothing to Integer yields 0. A
            ' missing value therefore reads as 0 rather than raising an error. For example, an
            ' empty response gives 0, and a server value of 3 gives 3.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Begin form of the part_no lookup.
        ''' </summary>
        Public Function Beginfensavo_get_SF288_infotext(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF288_infotext", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same conversion as the blocking form, so Nothing becomes 0.
        ''' </summary>
        Public Function Endfensavo_get_SF288_infotext(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF288_infotextAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_SF288_infotextAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based part_no lookup. The Integer result is read from the typed Completed event
        ''' args.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF288_infotextAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' One-time creation of the cached completion delegate for this operation.
            If (Me.fensavo_get_SF288_infotextOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF288_infotextOperationCompleted = AddressOf Me.Onfensavo_get_SF288_infotextOperationCompleted
            End If
            ' Argument order and name string mirror the blocking method.
            Me.InvokeAsync("fensavo_get_SF288_infotext", New Object() {company_id, company_key, part_no}, Me.fensavo_get_SF288_infotextOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the part_no lookup.
        ''' </summary>
        Private Sub Onfensavo_get_SF288_infotextOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF288_infotextCompletedEvent) Is Nothing) Then
                ' The Results array is passed intact. The typed args are responsible for unboxing
                ' the Integer.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF288_infotextCompleted(Me, New fensavo_get_SF288_infotextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Finishing call specific to the system text synchronization. It sends strFunction, an
        ''' expected record count and a logOnly flag. Whether logOnly suppresses any changes is
        ''' decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_finish_up_sys_text_synch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_finish_up_sys_text_synch(ByVal company_id As String, ByVal company_key As String, ByVal strFunction As String, ByVal intShould_contain_number_of_records As Integer, ByVal logOnly As Boolean) As String
            ' Five arguments in declaration order. logOnly is boxed as a Boolean and serialized as
            ' its own element.
            Dim results() As Object = Me.Invoke("fensavo_finish_up_sys_text_synch", New Object() {company_id, company_key, strFunction, intShould_contain_number_of_records, logOnly})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the system text finish call.
        ''' </summary>
        Public Function Beginfensavo_finish_up_sys_text_synch(ByVal company_id As String, ByVal company_key As String, ByVal strFunction As String, ByVal intShould_contain_number_of_records As Integer, ByVal logOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_finish_up_sys_text_synch", New Object() {company_id, company_key, strFunction, intShould_contain_number_of_records, logOnly}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's string and rethrows any fault raised during the finish call.
        ''' </summary>
        Public Function Endfensavo_finish_up_sys_text_synch(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all five values with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_finish_up_sys_text_synchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFunction As String, ByVal intShould_contain_number_of_records As Integer, ByVal logOnly As Boolean)
            Me.fensavo_finish_up_sys_text_synchAsync(company_id, company_key, strFunction, intShould_contain_number_of_records, logOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based system text finish call.
        ''' </summary>
        Public Overloads Sub fensavo_finish_up_sys_text_synchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strFunction As String, ByVal intShould_contain_number_of_records As Integer, ByVal logOnly As Boolean, ByVal userState As Object)
            ' Lazy creation of this operation's completion delegate, reused by later calls.
            If (Me.fensavo_finish_up_sys_text_synchOperationCompleted Is Nothing) Then
                Me.fensavo_finish_up_sys_text_synchOperationCompleted = AddressOf Me.Onfensavo_finish_up_sys_text_synchOperationCompleted
            End If
            ' The array must keep the blocking method's order: strFunction, count, logOnly.
            Me.InvokeAsync("fensavo_finish_up_sys_text_synch", New Object() {company_id, company_key, strFunction, intShould_contain_number_of_records, logOnly}, Me.fensavo_finish_up_sys_text_synchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the system text finish call. It does nothing without subscribers.
        ''' </summary>
        Private Sub Onfensavo_finish_up_sys_text_synchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_finish_up_sys_text_synchCompletedEvent) Is Nothing) Then
                ' Same cast as the other handlers, which InvokeAsync's completion contract
                ' guarantees.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_finish_up_sys_text_synchCompleted(Me, New fensavo_finish_up_sys_text_synchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation here, the second argument is sconnection rather than
        ''' company_key. p_order is an Integer, and the result is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_cancel_records_for_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_cancel_records_for_p_order(ByVal company_id As String, ByVal sconnection As String, ByVal p_order As Integer) As Boolean
            ' Sends company_id, sconnection and p_order in that order. Wrapped style names the XML
            ' elements after these parameters.
            Dim results() As Object = Me.Invoke("fensavo_create_cancel_records_for_p_order", New Object() {company_id, sconnection, p_order})
            ' Under Option Strict Off, a Nothing result converts to False, so a missing value is
            ' indistinguishable from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form. The Boolean is available only from the matching End call.
        ''' </summary>
        Public Function Beginfensavo_create_cancel_records_for_p_order(ByVal company_id As String, ByVal sconnection As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_cancel_records_for_p_order", New Object() {company_id, sconnection, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same conversion as the blocking form. Faults are rethrown here.
        ''' </summary>
        Public Function Endfensavo_create_cancel_records_for_p_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_create_cancel_records_for_p_orderAsync(ByVal company_id As String, ByVal sconnection As String, ByVal p_order As Integer)
            Me.fensavo_create_cancel_records_for_p_orderAsync(company_id, sconnection, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the cancel-records call.
        ''' </summary>
        Public Overloads Sub fensavo_create_cancel_records_for_p_orderAsync(ByVal company_id As String, ByVal sconnection As String, ByVal p_order As Integer, ByVal userState As Object)
            ' Creates this operation's completion delegate once and keeps it.
            If (Me.fensavo_create_cancel_records_for_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_create_cancel_records_for_p_orderOperationCompleted = AddressOf Me.Onfensavo_create_cancel_records_for_p_orderOperationCompleted
            End If
            ' The name string must match the blocking method so InvokeAsync can find the attribute
            ' and serializer metadata.
            Me.InvokeAsync("fensavo_create_cancel_records_for_p_order", New Object() {company_id, sconnection, p_order}, Me.fensavo_create_cancel_records_for_p_orderOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
