' Client-side proxy members that call nine remote SOAP operations over HTTP and hand back each
' reply as a DataSet or a String. Every operation has the same shape: a blocking call, a Begin/End
' pair, two event-based Async overloads and a private completion handler. All of them pass an
' operation name string and an object array to the SoapHttpClientProtocol base class. That string
' must equal the name of the attributed synchronous method, because the base class looks up its
' serialization metadata by that name. The event-based path uses a per-operation callback field
' that is created on first use and turns the base class's InvokeCompletedEventArgs into a typed
' Completed event.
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
        ''' The attribute gives the SOAPAction header value and the request and response namespaces.
        ''' Literal use with the Wrapped style writes the seven arguments as child elements of one
        ''' wrapper element named after the operation, with no SOAP encoding. The base class reads
        ''' this attribute by reflection, so editing it changes the wire message for the blocking,
        ''' Begin/End and Async paths alike.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_checklist_lines_pdf_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_checklist_lines_pdf_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal row_id As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single) As System.Data.DataSet
            ' Invoke blocks the calling thread until the HTTP reply arrives or the request fails.
            ' Element i of the array is serialized as parameter i of the method registered under
            ' this name, so the order here must follow the parameter list. For example, record_no
            ' 5 and row_id 2 go out as the third and fourth child elements. A SOAP fault surfaces
            ' as a SoapException thrown from this line.
            Dim results() As Object = Me.Invoke("fensavo_update_checklist_lines_pdf_view", New Object() {company_id, company_key, record_no, row_id, sngZoom, sngVertical_scroll, sngHorizontal_scroll})
            ' Element 0 of the results array is the operation's return value. If the reply carried
            ' no DataSet, CType passes Nothing through, so callers should test for Nothing before
            ' reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin sends the same request without blocking and returns at once. The callback runs
        ''' when the exchange finishes, and asyncState comes back unchanged as the AsyncState of the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_update_checklist_lines_pdf_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal row_id As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the one in the blocking call element for element,
            ' because both are serialized against the same method metadata.
            Return Me.BeginInvoke("fensavo_update_checklist_lines_pdf_view", New Object() {company_id, company_key, record_no, row_id, sngZoom, sngVertical_scroll, sngHorizontal_scroll}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End accepts only an IAsyncResult produced by the matching Begin call. It waits if the
        ''' request is still running and rethrows any transport or SOAP error from the exchange, so
        ''' skipping it hides failures.
        ''' </summary>
        Public Function Endfensavo_update_checklist_lines_pdf_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the same array layout as Invoke, so the return value is again at
            ' index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState. Completions started through it
        ''' carry no state to tell them apart.
        ''' </summary>
        Public Overloads Sub fensavo_update_checklist_lines_pdf_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal row_id As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single)
            Me.fensavo_update_checklist_lines_pdf_viewAsync(company_id, company_key, record_no, row_id, sngZoom, sngVertical_scroll, sngHorizontal_scroll, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based path: it returns immediately and delivers the reply by raising the Completed
        ''' event. InvokeAsync captures the current synchronization context, so in a UI application
        ''' the event is raised on the thread that started the call.
        ''' </summary>
        Public Overloads Sub fensavo_update_checklist_lines_pdf_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal row_id As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single, ByVal userState As Object)
            ' The callback field is filled only once per proxy instance and then reused, so
            ' repeated calls do not allocate a new delegate each time.
            If (Me.fensavo_update_checklist_lines_pdf_viewOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance's handler, so completions are
                ' raised on the same proxy that started them.
                Me.fensavo_update_checklist_lines_pdf_viewOperationCompleted = AddressOf Me.Onfensavo_update_checklist_lines_pdf_viewOperationCompleted
            End If
            ' Whatever userState is passed here comes back unchanged as UserState in the event
            ' arguments. That lets a caller match each completion to the call that caused it.
            Me.InvokeAsync("fensavo_update_checklist_lines_pdf_view", New Object() {company_id, company_key, record_no, row_id, sngZoom, sngVertical_scroll, sngHorizontal_scroll}, Me.fensavo_update_checklist_lines_pdf_viewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this handler with an InvokeCompletedEventArgs boxed as Object. The
        ''' handler rewraps that object in the operation's own event-argument type.
        ''' </summary>
        Private Sub Onfensavo_update_checklist_lines_pdf_viewOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent name refers to the hidden backing delegate that VB generates for
            ' the event. When no handler is attached it is Nothing, and the reply, including any
            ' error it carries, is dropped without notice.
            If (Not (Me.fensavo_update_checklist_lines_pdf_viewCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class posting an InvokeCompletedEventArgs to this
                ' callback. Any other argument type would raise InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' Results keeps the Invoke array layout, so the DataSet sits at index 0.
                RaiseEvent fensavo_update_checklist_lines_pdf_viewCompleted(Me, New fensavo_update_checklist_lines_pdf_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet with two strings and returns the server's reply as a String rather than
        ''' a DataSet. The SOAPAction and wrapper element name differ from the two related
        ''' operations further down.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_and_stop_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_and_stop_note(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String) As String
            ' The DataSet is serialized into the request as XML through its own XML serialization
            ' support. Its position in the array, third after the two company values, has to stay
            ' in step with the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_and_stop_note", New Object() {company_id, company_key, ds, stop_reason, stop_text})
            ' A missing return element comes back as Nothing, and CType keeps it as a Nothing
            ' String rather than an empty one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same five-value request. The returned IAsyncResult must later
        ''' be handed to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_update_stop_and_stop_note(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The DataSet reference is placed in the array as is. If it is changed before the
            ' request is serialized, the changes may be what gets sent, so leave it untouched
            ' until the call completes.
            Return Me.BeginInvoke("fensavo_update_stop_and_stop_note", New Object() {company_id, company_key, ds, stop_reason, stop_text}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Begin call to finish, or returns at once if it already has, and rethrows
        ''' any failure from the exchange.
        ''' </summary>
        Public Function Endfensavo_update_stop_and_stop_note(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke yields the same array shape as the blocking path.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is cast to String, matching the return type of the synchronous method.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String)
            Me.fensavo_update_stop_and_stop_noteAsync(company_id, company_key, ds, stop_reason, stop_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the String reply arrives through the Completed event raised by the
        ''' handler further down.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal userState As Object)
            ' This operation has its own callback field, separate from the other operations'
            ' fields, so each operation's completions reach only its own event.
            If (Me.fensavo_update_stop_and_stop_noteOperationCompleted Is Nothing) Then
                Me.fensavo_update_stop_and_stop_noteOperationCompleted = AddressOf Me.Onfensavo_update_stop_and_stop_noteOperationCompleted
            End If
            ' The five values are passed in the same order as in the blocking call. userState
            ' travels alongside and is not sent to the server.
            Me.InvokeAsync("fensavo_update_stop_and_stop_note", New Object() {company_id, company_key, ds, stop_reason, stop_text}, Me.fensavo_update_stop_and_stop_noteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into this operation's typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_update_stop_and_stop_noteOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the String reply and any error are discarded here.
            If (Not (Me.fensavo_update_stop_and_stop_noteCompletedEvent) Is Nothing) Then
                ' The base class always supplies InvokeCompletedEventArgs on this path, which is
                ' what makes the cast valid.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the raw Results array. The String reply is element 0.
                RaiseEvent fensavo_update_stop_and_stop_noteCompleted(Me, New fensavo_update_stop_and_stop_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five parameters of the same types as the previous stop operation. Only
        ''' the SOAPAction and the wrapper element name differ, so choosing between the two on the
        ''' client decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_and_stop_note_3_0_S_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_and_stop_note_3_0_S_2(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String) As String
            ' The operation name string here must carry the full suffix. Reusing the shorter name
            ' would send the request to the other operation through that method's metadata.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_and_stop_note_3_0_S_2", New Object() {company_id, company_key, ds, stop_reason, stop_text})
            ' Element 0 is cast to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pair for this variant. asyncState is returned unchanged
        ''' through the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_update_stop_and_stop_note_3_0_S_2(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array matches the blocking call's array element for element.
            Return Me.BeginInvoke("fensavo_update_stop_and_stop_note_3_0_S_2", New Object() {company_id, company_key, ds, stop_reason, stop_text}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any exception from the exchange, so always call it after the matching Begin.
        ''' </summary>
        Public Function Endfensavo_update_stop_and_stop_note_3_0_S_2(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the results array with the return value first.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String cast as the blocking call.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorter overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_note_3_0_S_2Async(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String)
            Me.fensavo_update_stop_and_stop_note_3_0_S_2Async(company_id, company_key, ds, stop_reason, stop_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of this variant. The reply arrives through its own Completed event,
        ''' not through the event of the operation above.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_note_3_0_S_2Async(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal userState As Object)
            ' The callback field is created lazily, the first time this overload runs on the
            ' instance.
            If (Me.fensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted Is Nothing) Then
                ' Binds the field to this variant's handler, keeping completions for the two
                ' similar operations apart.
                Me.fensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted = AddressOf Me.Onfensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted
            End If
            ' Sends the same five values in the same order as the blocking call.
            Me.InvokeAsync("fensavo_update_stop_and_stop_note_3_0_S_2", New Object() {company_id, company_key, ds, stop_reason, stop_text}, Me.fensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion into this variant's event arguments.
        ''' </summary>
        Private Sub Onfensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted(ByVal arg As Object)
            ' Nothing here means no subscribers, and the reply is not kept anywhere.
            If (Not (Me.fensavo_update_stop_and_stop_note_3_0_S_2CompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync having posted InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancellation flag and user state are forwarded as received.
                RaiseEvent fensavo_update_stop_and_stop_note_3_0_S_2Completed(Me, New fensavo_update_stop_and_stop_note_3_0_S_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a Boolean sixth parameter to the five used by the other stop operations. Because
        ''' Boolean is a value type, False is sent as an explicit element rather than omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_and_stop_note_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_and_stop_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal bolUpdate_stop_reason As Boolean) As String
            ' The flag is the last element of the array, matching its position in the parameter
            ' list. Inserting a new parameter anywhere else requires moving it in every array
            ' below as well.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_and_stop_note_3_0_S", New Object() {company_id, company_key, ds, stop_reason, stop_text, bolUpdate_stop_reason})
            ' The return value is read from index 0 and cast to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Boolean sits before the callback and state arguments, which are not sent to the
        ''' server.
        ''' </summary>
        Public Function Beginfensavo_update_stop_and_stop_note_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal bolUpdate_stop_reason As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array matches the synchronous call's array element for element.
            Return Me.BeginInvoke("fensavo_update_stop_and_stop_note_3_0_S", New Object() {company_id, company_key, ds, stop_reason, stop_text, bolUpdate_stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and rethrows any fault from the exchange.
        ''' </summary>
        Public Function Endfensavo_update_stop_and_stop_note_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' The results array has the same layout as Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the String return type of the synchronous method.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the six values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal bolUpdate_stop_reason As Boolean)
            Me.fensavo_update_stop_and_stop_note_3_0_SAsync(company_id, company_key, ds, stop_reason, stop_text, bolUpdate_stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. Callers that issue several calls at once should pass distinct
        ''' userState values, so that each completion can be traced back through UserState.
        ''' </summary>
        Public Overloads Sub fensavo_update_stop_and_stop_note_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal stop_reason As String, ByVal stop_text As String, ByVal bolUpdate_stop_reason As Boolean, ByVal userState As Object)
            ' The first call on the instance creates the callback; later calls reuse it.
            If (Me.fensavo_update_stop_and_stop_note_3_0_SOperationCompleted Is Nothing) Then
                ' Points the field at this operation's handler.
                Me.fensavo_update_stop_and_stop_note_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_stop_and_stop_note_3_0_SOperationCompleted
            End If
            ' Six values are sent, with the Boolean last.
            Me.InvokeAsync("fensavo_update_stop_and_stop_note_3_0_S", New Object() {company_id, company_key, ds, stop_reason, stop_text, bolUpdate_stop_reason}, Me.fensavo_update_stop_and_stop_note_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for this operation once the reply arrives.
        ''' </summary>
        Private Sub Onfensavo_update_stop_and_stop_note_3_0_SOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply is dropped.
            If (Not (Me.fensavo_update_stop_and_stop_note_3_0_SCompletedEvent) Is Nothing) Then
                ' Unwraps the boxed completion arguments from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the four completion fields.
                RaiseEvent fensavo_update_stop_and_stop_note_3_0_SCompleted(Me, New fensavo_update_stop_and_stop_note_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ten values, including a Date and three Integers, and returns a DataSet. The
        ''' timestamp cannot be Nothing; an unset Date is sent as its default value. The serializer
        ''' writes the Date according to its Kind, so a Utc, Local or Unspecified value produces a
        ''' different offset in the XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_assembly_event_logg", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_assembly_event_logg(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal timestamp As Date, ByVal entered_value As String, ByVal instructions_record_link As Integer, ByVal status As String, ByVal cycle As Integer, ByVal orders_record_link As Integer) As System.Data.DataSet
            ' Ten elements in parameter order. For example, cycle is the ninth element and
            ' orders_record_link the tenth, so swapping the two Integers would raise no error but
            ' would send each value in the other's place.
            Dim results() As Object = Me.Invoke("fensavo_assembly_event_logg", New Object() {company_id, company_key, machine_id, username, timestamp, entered_value, instructions_record_link, status, cycle, orders_record_link})
            ' Element 0 is the returned DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the ten-value call.
        ''' </summary>
        Public Function Beginfensavo_assembly_event_logg(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal timestamp As Date, ByVal entered_value As String, ByVal instructions_record_link As Integer, ByVal status As String, ByVal cycle As Integer, ByVal orders_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must mirror the synchronous call's array exactly.
            Return Me.BeginInvoke("fensavo_assembly_event_logg", New Object() {company_id, company_key, machine_id, username, timestamp, entered_value, instructions_record_link, status, cycle, orders_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion and rethrows errors from the exchange.
        ''' </summary>
        Public Function Endfensavo_assembly_event_logg(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The results array has the same layout as the blocking call's.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the synchronous method.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_assembly_event_loggAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal timestamp As Date, ByVal entered_value As String, ByVal instructions_record_link As Integer, ByVal status As String, ByVal cycle As Integer, ByVal orders_record_link As Integer)
            Me.fensavo_assembly_event_loggAsync(company_id, company_key, machine_id, username, timestamp, entered_value, instructions_record_link, status, cycle, orders_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The DataSet arrives through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_assembly_event_loggAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal timestamp As Date, ByVal entered_value As String, ByVal instructions_record_link As Integer, ByVal status As String, ByVal cycle As Integer, ByVal orders_record_link As Integer, ByVal userState As Object)
            ' The callback field is created on first use per instance.
            If (Me.fensavo_assembly_event_loggOperationCompleted Is Nothing) Then
                ' Routes completions to this operation's handler.
                Me.fensavo_assembly_event_loggOperationCompleted = AddressOf Me.Onfensavo_assembly_event_loggOperationCompleted
            End If
            ' Sends the ten values in the declared order.
            Me.InvokeAsync("fensavo_assembly_event_logg", New Object() {company_id, company_key, machine_id, username, timestamp, entered_value, instructions_record_link, status, cycle, orders_record_link}, Me.fensavo_assembly_event_loggOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completion to subscribers as typed arguments.
        ''' </summary>
        Private Sub Onfensavo_assembly_event_loggOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the returned DataSet and any error are ignored.
            If (Not (Me.fensavo_assembly_event_loggCompletedEvent) Is Nothing) Then
                ' Casts the boxed InvokeCompletedEventArgs from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for the typed event.
                RaiseEvent fensavo_assembly_event_loggCompleted(Me, New fensavo_assembly_event_loggCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the two company values and returns whatever DataSet the server builds. It is
        ''' the smallest request in this set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activities(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A two-element array, in the same order as the parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activities", New Object() {company_id, company_key})
            ' The DataSet, or Nothing, is read from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the two-value request.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState stay on the client and are not serialized.
            Return Me.BeginInvoke("fensavo_get_internal_activities", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request and surfaces any failure as an exception.
        ''' </summary>
        Public Function Endfensavo_get_internal_activities(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The results array has the same layout as Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts index 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activitiesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The DataSet arrives through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The callback field is created lazily, once per instance.
            If (Me.fensavo_get_internal_activitiesOperationCompleted Is Nothing) Then
                ' Binds this operation's handler.
                Me.fensavo_get_internal_activitiesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activitiesOperationCompleted
            End If
            ' Sends the two values; userState stays local.
            Me.InvokeAsync("fensavo_get_internal_activities", New Object() {company_id, company_key}, Me.fensavo_get_internal_activitiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activitiesOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handlers, and the result is discarded.
            If (Not (Me.fensavo_get_internal_activitiesCompletedEvent) Is Nothing) Then
                ' Unwraps the base class completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the four completion fields.
                RaiseEvent fensavo_get_internal_activitiesCompleted(Me, New fensavo_get_internal_activitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends fourteen values and returns a DataSet. The creation operation below sends these
        ''' same fourteen values in the same order, followed by three more.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_internal_activity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer) As System.Data.DataSet
            ' The fourteen elements follow the parameter list. For example, duration is the eighth
            ' element and active the ninth, and reordering them would misassign values on the wire
            ' without any client-side error.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create})
            ' Element 0 is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the fourteen-value request.
        ''' </summary>
        Public Function Beginfensavo_save_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is identical in content and order to the blocking call's array.
            Return Me.BeginInvoke("fensavo_save_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and rethrows failures from the exchange.
        ''' </summary>
        Public Function Endfensavo_save_internal_activity(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The results array has the same layout as Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the return value at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all fourteen values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer)
            Me.fensavo_save_internal_activityAsync(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. Its reply arrives through this operation's own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal userState As Object)
            ' The callback field is created the first time this overload runs on the instance.
            If (Me.fensavo_save_internal_activityOperationCompleted Is Nothing) Then
                ' Binds the callback to this operation's handler.
                Me.fensavo_save_internal_activityOperationCompleted = AddressOf Me.Onfensavo_save_internal_activityOperationCompleted
            End If
            ' Sends the fourteen values in the declared order.
            Me.InvokeAsync("fensavo_save_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create}, Me.fensavo_save_internal_activityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for this operation.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activityOperationCompleted(ByVal arg As Object)
            ' Skips everything when no handler is attached.
            If (Not (Me.fensavo_save_internal_activityCompletedEvent) Is Nothing) Then
                ' Casts the boxed arguments supplied by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw array, with the DataSet at index 0.
                RaiseEvent fensavo_save_internal_activityCompleted(Me, New fensavo_save_internal_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends seventeen values: the fourteen from the save operation in the same order, then two
        ''' Dates and a Double. Both Dates are value types and are always sent, even when unset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_internal_activity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date) As System.Data.DataSet
            ' Elements 15 to 17 are last_scheduled, amount_last_scheduled and next_run_scheduled.
            ' Their order matters, because the two Dates are the same type and would pass silently
            ' if swapped.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, last_scheduled, amount_last_scheduled, next_run_scheduled})
            ' The returned DataSet is read from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with all seventeen values, then the callback and state.
        ''' </summary>
        Public Function Beginfensavo_create_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array mirrors the synchronous call's array element for element.
            Return Me.BeginInvoke("fensavo_create_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, last_scheduled, amount_last_scheduled, next_run_scheduled}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request and rethrows any failure from the exchange.
        ''' </summary>
        Public Function Endfensavo_create_internal_activity(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The results array has the same layout as the blocking call's.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the return value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date)
            Me.fensavo_create_internal_activityAsync(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, last_scheduled, amount_last_scheduled, next_run_scheduled, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the seventeen-value request.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal userState As Object)
            ' The callback field is created on first use per instance.
            If (Me.fensavo_create_internal_activityOperationCompleted Is Nothing) Then
                ' Routes completions to this operation's handler.
                Me.fensavo_create_internal_activityOperationCompleted = AddressOf Me.Onfensavo_create_internal_activityOperationCompleted
            End If
            ' The seventeen values go out in the declared order.
            Me.InvokeAsync("fensavo_create_internal_activity", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, last_scheduled, amount_last_scheduled, next_run_scheduled}, Me.fensavo_create_internal_activityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into this operation's typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_create_internal_activityOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the reply and any error are discarded.
            If (Not (Me.fensavo_create_internal_activityCompletedEvent) Is Nothing) Then
                ' Unwraps the base class arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the copied completion fields.
                RaiseEvent fensavo_create_internal_activityCompleted(Me, New fensavo_create_internal_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends eight strings, Doubles and a Date after the two company values, ten values in all,
        ''' and returns a DataSet. The two Double amounts and the Date are value types and always
        ''' reach the request. The String values are forwarded without any checking here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_internal_activity_schema", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity_schema(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start As Date) As System.Data.DataSet
            ' Ten elements in parameter order. time_frequency_amount is the seventh and
            ' amount_amount the ninth, separated by amount_type; keep this interleaving when
            ' editing.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_schema", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start})
            ' Index 0 holds the returned DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the ten-value request.
        ''' </summary>
        Public Function Beginfensavo_create_internal_activity_schema(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must match the synchronous call's array.
            Return Me.BeginInvoke("fensavo_create_internal_activity_schema", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion and rethrows errors from the exchange.
        ''' </summary>
        Public Function Endfensavo_create_internal_activity_schema(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The results array has the same layout as Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the return value at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the ten values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start As Date)
            Me.fensavo_create_internal_activity_schemaAsync(company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the DataSet arrives through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start As Date, ByVal userState As Object)
            ' The callback field is created lazily, once per instance.
            If (Me.fensavo_create_internal_activity_schemaOperationCompleted Is Nothing) Then
                ' Binds the callback to this operation's handler.
                Me.fensavo_create_internal_activity_schemaOperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_schemaOperationCompleted
            End If
            ' Sends the ten values in the declared order; userState stays on the client.
            Me.InvokeAsync("fensavo_create_internal_activity_schema", New Object() {company_id, company_key, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, Me.fensavo_create_internal_activity_schemaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the finished call to subscribers of this operation's event.
        ''' </summary>
        Private Sub Onfensavo_create_internal_activity_schemaOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result is dropped.
            If (Not (Me.fensavo_create_internal_activity_schemaCompletedEvent) Is Nothing) Then
                ' Casts the boxed InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from Results, Error, Cancelled and UserState and
                ' raises the event.
                RaiseEvent fensavo_create_internal_activity_schemaCompleted(Me, New fensavo_create_internal_activity_schemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
