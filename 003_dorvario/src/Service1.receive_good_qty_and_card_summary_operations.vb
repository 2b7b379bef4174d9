' Client-side SOAP calls to a remote web service that report produced good quantities against a
' card and machine, and that read card data and card summaries back as text or as a DataSet.
' Operations are offered as a blocking call, a Begin/End pair, and Async overloads that report
' through a completion event. All of these paths pack their arguments into an object array in
' declared parameter order and hand it to the base class together with the operation name string.
' The base class matches that string to the method that carries the SOAP attribute and serializes
' the array from it. The Async paths share one lazily created completion delegate per operation,
' which turns the base class's completion arguments into typed event arguments.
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
        ''' The first attribute argument is sent as the SOAPAction header. Literal use with Wrapped
        ''' style makes the request body one element named after the operation in the request
        ''' namespace, with one child element per parameter in declaration order, and the response
        ''' is unwrapped the same way.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_2_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_receive_good_qty_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String) As String
            ' Invoke finds this method by the exact name string to read its SOAP attribute, so the
            ' string and the method name must change together. The array order must match the
            ' parameter list. For example, good_qty = 12.5 sits at index 5 and is written as its
            ' own element after card_no.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee})
            ' The wrapped reply has one return value, so index 0 holds the reply text. A SOAP
            ' fault from the server is thrown out of Invoke as an exception and never reaches this
            ' cast.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the callback-style form of the same seven-value request and returns at once.
        ''' Callback and asyncState are not serialized; they go to BeginInvoke separately and come
        ''' back through the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pass it the IAsyncResult from the matching Begin call. It waits for the reply if it has
        ''' not arrived yet and rethrows any transport or SOAP error here rather than in Begin. Then
        ''' it reads index 0 like the blocking call does.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_2_3(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState, so the completed event raised for this call carries
        ''' Nothing in its UserState.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String)
            Me.fensavo_receive_good_qty_2_3Async(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, Nothing)
        End Sub

        Public Overloads Sub fensavo_receive_good_qty_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in its field, so later
            ' Async calls reuse the same delegate instead of binding a new one each time.
            If (Me.fensavo_receive_good_qty_2_3OperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_2_3OperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_2_3OperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply or an error arrives, the base class
            ' calls the cached delegate with an InvokeCompletedEventArgs, routed through the
            ' synchronization context captured at this call in the event-based async pattern. That
            ' means a UI caller receives it on its own thread.
            Me.InvokeAsync("fensavo_receive_good_qty_2_3", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee}, Me.fensavo_receive_good_qty_2_3OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion target for the event-style receive call. Its argument comes from InvokeAsync,
        ''' so it is an InvokeCompletedEventArgs boxed as Object.
        ''' </summary>
        Private Sub Onfensavo_receive_good_qty_2_3OperationCompleted(ByVal arg As Object)
            ' Checking the hidden event delegate first avoids building typed event args when
            ' nobody has subscribed. The request has still completed on the server either way.
            If (Not (Me.fensavo_receive_good_qty_2_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array, and Error, Cancelled and UserState pass
                ' through unchanged. Subscribers must check Error and Cancelled before trusting
                ' the result.
                RaiseEvent fensavo_receive_good_qty_2_3Completed(Me, New fensavo_receive_good_qty_2_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same layout as the previous receive call plus a trailing str_note element, under its own
        ''' SOAPAction, so the server sees a different operation.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_2_6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_receive_good_qty_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String) As String
            ' The name string selects this method's attribute, so the action and the eight-element
            ' body are those of this variant even though the first seven values match the shorter
            ' call. For example, str_note lands at index 7.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_2_6", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note})
            ' Reads the single wrapped return value as text; a fault would already have been
            ' thrown by Invoke.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Callback-style start for the eight-value variant. The trailing callback and asyncState
        ''' stay on the client and are not part of the SOAP body.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_2_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_2_6", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a call started by the Begin method just above. Errors from the round trip
        ''' surface here, then index 0 is read as the reply text.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_2_6(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Convenience form that supplies Nothing for userState, so completion events from it
        ''' cannot be told apart by state object.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String)
            Me.fensavo_receive_good_qty_2_6Async(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, Nothing)
        End Sub

        ''' <summary>
        ''' It passes a state object through to the completed event unchanged, so a caller running
        ''' several of these calls can match each completion to its request.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal userState As Object)
            ' The delegate is created lazily and reused, binding the base class's callback to this
            ' variant's private handler.
            If (Me.fensavo_receive_good_qty_2_6OperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_2_6OperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_2_6OperationCompleted
            End If
            ' Same argument order as the blocking variant; a mismatch between the two arrays would
            ' send different bodies for the same operation.
            Me.InvokeAsync("fensavo_receive_good_qty_2_6", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note}, Me.fensavo_receive_good_qty_2_6OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Converts the base class completion into this variant's typed event. Nothing is raised
        ''' when there are no subscribers.
        ''' </summary>
        Private Sub Onfensavo_receive_good_qty_2_6OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_good_qty_2_6CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array and status fields are copied into the typed args, so the
                ' reply text is reached through them, not through a return value.
                RaiseEvent fensavo_receive_good_qty_2_6Completed(Me, New fensavo_receive_good_qty_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Extends the note variant with p_order as a trailing Integer element. Because it is an
        ''' Integer, it is written as an xsd:int, and values outside the Int32 range cannot be
        ''' passed.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_receive_good_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal p_order As Integer) As String
            ' Nine values in declaration order. For example, p_order = 3 sits at index 8, after
            ' str_note at index 7, and is sent as the last child element.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_by_p_order", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, p_order})
            ' The reply is read as text, just as in the other receive calls.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The Begin form carries the same nine values. Callback and asyncState are consumed
        ''' locally by BeginInvoke.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_by_p_order", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, p_order}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be handed the IAsyncResult from the Begin call for this operation. Any server or
        ''' transport error is rethrown here.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_by_p_order(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState and otherwise forwards all nine values unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal p_order As Integer)
            Me.fensavo_receive_good_qty_by_p_orderAsync(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, p_order, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based start for the by-order receive call. It shares the lazily created delegate
        ''' pattern of the other Async overloads.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_receive_good_qty_by_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_by_p_orderOperationCompleted
            End If
            ' The array here must stay aligned with the blocking and Begin forms, so the same
            ' parameter position maps to the same element in every path.
            Me.InvokeAsync("fensavo_receive_good_qty_by_p_order", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, p_order}, Me.fensavo_receive_good_qty_by_p_orderOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The cast relies on InvokeAsync having supplied an InvokeCompletedEventArgs. The typed
        ''' event is raised only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_receive_good_qty_by_p_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_good_qty_by_p_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_good_qty_by_p_orderCompleted(Me, New fensavo_receive_good_qty_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the receive calls, start_time and end_time are Date values here. They are
        ''' serialized as xsd:dateTime text, while the receive calls send trans_time as a
        ''' caller-formatted string.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_data(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date) As String
            ' Date is a value type, so a caller that leaves a bound unset still sends the minimum
            ' DateTime value rather than omitting the element.
            Dim results() As Object = Me.Invoke("fensavo_get_card_data", New Object() {company_id, company_key, card_no, start_time, end_time})
            ' The card data comes back as one string; any structure inside it is left to the
            ' caller to parse.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the callback-style query with the same five values; the range bounds travel
        ''' exactly as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_card_data(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_data", New Object() {company_id, company_key, card_no, start_time, end_time}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes the query started by the matching Begin call and rethrows any error from the
        ''' round trip before reading index 0.
        ''' </summary>
        Public Function Endfensavo_get_card_data(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing, so UserState in the completion event
        ''' is Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date)
            Me.fensavo_get_card_dataAsync(company_id, company_key, card_no, start_time, end_time, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily binds the completion delegate, then queues the five-value request without
        ''' blocking the caller.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date, ByVal userState As Object)
            If (Me.fensavo_get_card_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_dataOperationCompleted = AddressOf Me.Onfensavo_get_card_dataOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_data", New Object() {company_id, company_key, card_no, start_time, end_time}, Me.fensavo_get_card_dataOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the typed completion event for the card data query only if someone subscribed.
        ''' Error and Cancelled are passed through for the subscriber to check.
        ''' </summary>
        Private Sub Onfensavo_get_card_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_dataCompleted(Me, New fensavo_get_card_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This operation has the same parameters and wire shape as fensavo_get_card_data. Only the
        ''' operation name and SOAP action differ, so the two cannot share an Invoke string.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_getall_card_summary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_getall_card_summary(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date) As String
            ' Both the name string and the attribute's action refer to this operation. Copying the
            ' card-data body without changing the string would send the request under that
            ' operation's action instead.
            Dim results() As Object = Me.Invoke("fensavo_getall_card_summary", New Object() {company_id, company_key, card_no, start_time, end_time})
            ' Returns the summary as plain text, in the same way as the card data call.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The callback-style start sends the five operation values; the callback and state stay on
        ''' the client.
        ''' </summary>
        Public Function Beginfensavo_getall_card_summary(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_getall_card_summary", New Object() {company_id, company_key, card_no, start_time, end_time}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the summary call. Errors surface here rather than in the Begin method.
        ''' </summary>
        Public Function Endfensavo_getall_card_summary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Shorthand overload with no state object.
        ''' </summary>
        Public Overloads Sub fensavo_getall_card_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date)
            Me.fensavo_getall_card_summaryAsync(company_id, company_key, card_no, start_time, end_time, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate field is filled once and reused by later calls to this overload.
        ''' </summary>
        Public Overloads Sub fensavo_getall_card_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal start_time As Date, ByVal end_time As Date, ByVal userState As Object)
            If (Me.fensavo_getall_card_summaryOperationCompleted Is Nothing) Then
                Me.fensavo_getall_card_summaryOperationCompleted = AddressOf Me.Onfensavo_getall_card_summaryOperationCompleted
            End If
            Me.InvokeAsync("fensavo_getall_card_summary", New Object() {company_id, company_key, card_no, start_time, end_time}, Me.fensavo_getall_card_summaryOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Translates the base class completion into the summary's typed event, carrying the raw
        ''' results, any error, the cancel flag and the caller's state.
        ''' </summary>
        Private Sub Onfensavo_getall_card_summaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_getall_card_summaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_getall_card_summaryCompleted(Me, New fensavo_getall_card_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns a DataSet rather than a string. The locations value is sent as a single string
        ''' element, and any list format inside it is left to the server.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_summary_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String) As System.Data.DataSet
            ' The serializer rebuilds the DataSet from the schema and data in the reply, so table
            ' and column names come from the server and may differ between calls. CType only
            ' narrows the type of the result.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_3_0", New Object() {company_id, company_key, card_no, locations})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Same four values as the blocking call; Begin returns at once and the DataSet is obtained
        ''' later through the End method.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_3_0", New Object() {company_id, company_key, card_no, locations}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if needed, rethrows any round-trip error, then narrows index 0 to a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String)
            Me.fensavo_get_card_summary_3_0Async(company_id, company_key, card_no, locations, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based start for the DataSet summary. It reuses the lazily bound completion
        ''' delegate.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_3_0OperationCompleted = AddressOf Me.Onfensavo_get_card_summary_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_summary_3_0", New Object() {company_id, company_key, card_no, locations}, Me.fensavo_get_card_summary_3_0OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The typed event args receive the raw result array; the DataSet inside is reached through
        ''' them after Error and Cancelled have been checked.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_3_0Completed(Me, New fensavo_get_card_summary_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Keyed by machine_id instead of locations, and it also returns a DataSet built from the
        ''' reply's schema.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_running_order_eTouch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_summary_running_order_eTouch(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' The four values map in order to card_no then machine_id after the two company
            ' values; swapping them would send a valid but different request.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_running_order_eTouch", New Object() {company_id, company_key, card_no, machine_id})
            ' The DataSet comes from the reply as deserialized; CType only narrows it.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Callback-style start. The state and callback are not part of the request body.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_running_order_eTouch(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_running_order_eTouch", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the eTouch call and returns index 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_running_order_eTouch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Shorthand overload that supplies Nothing as state.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_card_summary_running_order_eTouchAsync(company_id, company_key, card_no, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Binds the completion delegate on first use, then sends the request asynchronously.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_running_order_eTouchOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_running_order_eTouchOperationCompleted = AddressOf Me.Onfensavo_get_card_summary_running_order_eTouchOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_summary_running_order_eTouch", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_card_summary_running_order_eTouchOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises this operation's typed completion event when it has subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_running_order_eTouchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_running_order_eTouchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_running_order_eTouchCompleted(Me, New fensavo_get_card_summary_running_order_eTouchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The parameters and return type match the previous eTouch call, so only the name string
        ''' and the SOAPAction decide which server operation runs.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_running_order_eTouch_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_summary_running_order_eTouch_2(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' The name string must match this method exactly. If it pointed at the unsuffixed
            ' method, the call would silently go to that operation instead.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_running_order_eTouch_2", New Object() {company_id, company_key, card_no, machine_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form of the second eTouch variant, with the same four values.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_running_order_eTouch_2(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_running_order_eTouch_2", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any error, then narrows the single result to a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_running_order_eTouch_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing for the state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_2Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_card_summary_running_order_eTouch_2Async(company_id, company_key, card_no, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate field for this variant is separate from the other eTouch variants, so their
        ''' completions do not mix.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_2Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_running_order_eTouch_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_running_order_eTouch_2OperationCompleted = AddressOf Me.Onfensavo_get_card_summary_running_order_eTouch_2OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_summary_running_order_eTouch_2", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_card_summary_running_order_eTouch_2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Builds this variant's own typed args, so subscribers to the other eTouch events are not
        ''' notified.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_running_order_eTouch_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_running_order_eTouch_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_running_order_eTouch_2Completed(Me, New fensavo_get_card_summary_running_order_eTouch_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The third eTouch variant, again with the same four inputs and a DataSet result. The
        ''' operation name alone distinguishes it on the wire.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_running_order_eTouch_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_summary_running_order_eTouch_3(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' The name string picks this method's attribute, and through it the action this
            ' request is sent under.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_running_order_eTouch_3", New Object() {company_id, company_key, card_no, machine_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Callback-style start; callback and state are kept on the client.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_running_order_eTouch_3(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_running_order_eTouch_3", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the call and returns the DataSet from index 0.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_running_order_eTouch_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_3Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_card_summary_running_order_eTouch_3Async(company_id, company_key, card_no, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily binds its own completion delegate before queuing the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_3Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_running_order_eTouch_3OperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_running_order_eTouch_3OperationCompleted = AddressOf Me.Onfensavo_get_card_summary_running_order_eTouch_3OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_summary_running_order_eTouch_3", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_card_summary_running_order_eTouch_3OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the raw completion into this variant's typed event, passing error and cancel
        ''' status through unchanged.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_running_order_eTouch_3OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_running_order_eTouch_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_running_order_eTouch_3Completed(Me, New fensavo_get_card_summary_running_order_eTouch_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another eTouch variant with identical inputs and a DataSet result; the suffix is part of
        ''' the operation name and the SOAPAction, so it must be kept exactly.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_running_order_eTouch_16_1_10", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_card_summary_running_order_eTouch_16_1_10(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' Invoke looks up this method by the full suffixed name, including the underscores and
            ' digits.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_running_order_eTouch_16_1_10", New Object() {company_id, company_key, card_no, machine_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form carrying the same four values; callback and asyncState stay local.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_running_order_eTouch_16_1_10(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_running_order_eTouch_16_1_10", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if needed and rethrows any round-trip error before narrowing index 0 to a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_running_order_eTouch_16_1_10(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Supplies Nothing as userState and forwards the rest unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_16_1_10Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_card_summary_running_order_eTouch_16_1_10Async(company_id, company_key, card_no, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based start for this variant, with the caller's state passed through to
        ''' completion.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_running_order_eTouch_16_1_10Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted Is Nothing) Then
                ' The delegate is bound once and stored so later calls reuse it; it targets the
                ' completion handler named for this operation.
                Me.fensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted = AddressOf Me.Onfensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted
            End If
            ' Returns immediately; the reply, or any error, reaches the stored delegate through
            ' the base class's completion path.
            Me.InvokeAsync("fensavo_get_card_summary_running_order_eTouch_16_1_10", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted, userState)
        End Sub

    End Class

End Namespace
