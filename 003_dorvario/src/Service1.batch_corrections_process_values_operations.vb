' Client-side proxy members that call a remote SOAP web service to correct batches, read and
' update machine process values, and run analyses over production orders. Each remote operation is
' reachable in three ways: a blocking call through Invoke, a Begin/End pair built on BeginInvoke
' and EndInvoke, and an event-based Async pair that goes through InvokeAsync and reports back
' through a private completion handler that raises a public Completed event. Every path packs the
' arguments into an object array in declared parameter order and reads the operation's return
' value from element 0 of the result array. The event-based paths share one completion delegate
' per operation, which is created on first use and reused afterwards.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The attribute supplies the SOAPAction header value and the namespaces of the request and
    ''' response wrappers. In wrapped literal style the arguments travel as child elements named
    ''' after the VB parameter names, inside an element named after the operation. Renaming this
    ''' method or any of its parameters therefore changes the XML that is sent, and the service must
    ''' expect the same names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_batch_scrap_correction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_batch_scrap_correction(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
        ' Invoke finds this method's SOAP description by the name string, so the string must equal
        ' the method's own name. The object array must list the arguments in the same order as the
        ' parameters, because serialization pairs them by position. The call blocks until the
        ' response arrives and throws SoapException on a service fault or WebException on a
        ' transport failure.
        Dim results() As Object = Me.Invoke("fensavo_batch_scrap_correction", New Object() {company_id, company_key, ds})
        ' Element 0 of the result array is the operation's return value. There are no ByRef
        ' parameters, so nothing follows it. CType only unboxes the Boolean the deserializer
        ' already produced; no text parsing happens here.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Begin half of the asynchronous pattern: it returns at once with an IAsyncResult. When the
    ''' response arrives, callback runs if it is not Nothing. The callback is not marshalled back to
    ''' the caller's thread, so UI code must switch threads itself.
    ''' </summary>
    Public Function Beginfensavo_batch_scrap_correction(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same operation name and argument order as the blocking call. asyncState is not sent to
        ' the service; it only travels with the IAsyncResult so the callback can recognise its
        ' call.
        Return Me.BeginInvoke("fensavo_batch_scrap_correction", New Object() {company_id, company_key, ds}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke must receive the IAsyncResult returned by the matching Begin call. It blocks if
    ''' the call has not finished yet, and it rethrows any fault from the call, so errors surface
    ''' here and not in Begin.
    ''' </summary>
    Public Function Endfensavo_batch_scrap_correction(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unboxing as the blocking form; by this point a failed call has already thrown from
        ' EndInvoke.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that starts the event-based call with userState Nothing. The outcome
    ''' arrives only through the Completed event, never as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_batch_scrap_correctionAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
        Me.fensavo_batch_scrap_correctionAsync(company_id, company_key, ds, Nothing)
    End Sub

    ''' <summary>
    ''' userState is handed back unchanged in the event args so a handler can tell overlapping calls
    ''' apart. InvokeAsync tracks pending calls by their state object, so two calls of this kind
    ''' that are in flight at the same time need distinct userState values.
    ''' </summary>
    Public Overloads Sub fensavo_batch_scrap_correctionAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call of this operation and
        ' kept for later calls, so each later call does not allocate a new one.
        If (Me.fensavo_batch_scrap_correctionOperationCompleted Is Nothing) Then
            Me.fensavo_batch_scrap_correctionOperationCompleted = AddressOf Me.Onfensavo_batch_scrap_correctionOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. When the response, fault or
        ' cancellation arrives, it runs the stored delegate on that context, for example the UI
        ' thread of a Windows Forms application.
        Me.InvokeAsync("fensavo_batch_scrap_correction", New Object() {company_id, company_key, ds}, Me.fensavo_batch_scrap_correctionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' arg is the InvokeCompletedEventArgs built by InvokeAsync. It carries the raw result array,
    ''' any exception, the cancelled flag and userState.
    ''' </summary>
    Private Sub Onfensavo_batch_scrap_correctionOperationCompleted(ByVal arg As Object)
        ' The implicit backing field of the Completed event is Nothing while no handler is
        ' attached. In that case no event args are built, and the result or error of the call is
        ' dropped without notice.
        If (Not (Me.fensavo_batch_scrap_correctionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is passed along rather than thrown here, so a failed event-based call reaches
            ' subscribers only through the event args they receive.
            RaiseEvent fensavo_batch_scrap_correctionCompleted(Me, New fensavo_batch_scrap_correctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding settings as the scrap correction, with its own SOAPAction. The element names
    ''' sent are again company_id, company_key and ds, taken from the parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_batch_revoke_correction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_batch_revoke_correction(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
        ' The DataSet is written into the request body as XML together with its schema, so the
        ' size of the message grows with the number of rows and tables passed in.
        Dim results() As Object = Me.Invoke("fensavo_batch_revoke_correction", New Object() {company_id, company_key, ds})
        ' The Boolean comes straight from the response element. The proxy attaches no meaning to
        ' True or False and only passes the value on to the caller.
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_batch_revoke_correction(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the same three arguments, in the same order, as the blocking revoke call, so the
        ' two paths send identical requests.
        Return Me.BeginInvoke("fensavo_batch_revoke_correction", New Object() {company_id, company_key, ds}, callback, asyncState)
    End Function

    Public Function Endfensavo_batch_revoke_correction(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' The IAsyncResult must come from the revoke Begin method above. If it came from another
        ' operation's Begin call, the response would be read against the wrong method description.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_batch_revoke_correctionAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
        ' Delegates to the full overload with userState Nothing, so only one such call of this
        ' operation can be pending at a time.
        Me.fensavo_batch_revoke_correctionAsync(company_id, company_key, ds, Nothing)
    End Sub

    Public Overloads Sub fensavo_batch_revoke_correctionAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Each operation keeps its own completion delegate and handler, so a finished revoke call
        ' never raises the scrap correction event, and the reverse.
        If (Me.fensavo_batch_revoke_correctionOperationCompleted Is Nothing) Then
            Me.fensavo_batch_revoke_correctionOperationCompleted = AddressOf Me.Onfensavo_batch_revoke_correctionOperationCompleted
        End If
        ' The result reaches subscribers only through the revoke Completed event. Nothing is
        ' returned to the code that made this call.
        Me.InvokeAsync("fensavo_batch_revoke_correction", New Object() {company_id, company_key, ds}, Me.fensavo_batch_revoke_correctionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_batch_revoke_correctionOperationCompleted(ByVal arg As Object)
        ' Checks only the revoke event's backing field. Handlers attached to other operations'
        ' events do not make this one fire.
        If (Not (Me.fensavo_batch_revoke_correctionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_batch_revoke_correctionCompleted(Me, New fensavo_batch_revoke_correctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the two correction operations, this one returns an Integer. Its request carries
    ''' machine_id and strCard_no alongside the company identifiers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_planned_order_cavities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_planned_order_cavities(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String) As Integer
        ' Four arguments, in the order company_id, company_key, machine_id, strCard_no. All four
        ' are strings, so the compiler cannot catch an order mistake in this array, and a mistake
        ' would send values under each other's element names.
        Dim results() As Object = Me.Invoke("fensavo_planned_order_cavities", New Object() {company_id, company_key, machine_id, strCard_no})
        ' The deserializer reads the response element as a 32-bit integer. CType then unboxes it,
        ' so a value outside the Integer range fails during deserialization, before this line.
        Return CType(results(0), Integer)
    End Function

    Public Function Beginfensavo_planned_order_cavities(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must mirror the array in the blocking call exactly. The callback and asyncState stay on
        ' the client and are not serialized.
        Return Me.BeginInvoke("fensavo_planned_order_cavities", New Object() {company_id, company_key, machine_id, strCard_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_planned_order_cavities(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the Integer the same way as the blocking form. A faulted call has already thrown
        ' from EndInvoke, so this line runs only on success.
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub fensavo_planned_order_cavitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String)
        ' Passes Nothing as userState, the same as the other convenience overloads.
        Me.fensavo_planned_order_cavitiesAsync(company_id, company_key, machine_id, strCard_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_planned_order_cavitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCard_no As String, ByVal userState As Object)
        ' The completion delegate is created lazily, as for the other operations, and bound to
        ' this operation's own handler.
        If (Me.fensavo_planned_order_cavitiesOperationCompleted Is Nothing) Then
            Me.fensavo_planned_order_cavitiesOperationCompleted = AddressOf Me.Onfensavo_planned_order_cavitiesOperationCompleted
        End If
        ' The completion delegate is passed on every call, so the event fires once for each call
        ' that finishes, in the order the calls complete and not the order they were started.
        Me.InvokeAsync("fensavo_planned_order_cavities", New Object() {company_id, company_key, machine_id, strCard_no}, Me.fensavo_planned_order_cavitiesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_planned_order_cavitiesOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args are built and the Integer result is discarded.
        If (Not (Me.fensavo_planned_order_cavitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw result array is handed on whole; the event args type for this operation is
            ' responsible for reading the Integer from it.
            RaiseEvent fensavo_planned_order_cavitiesCompleted(Me, New fensavo_planned_order_cavitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Query that returns a Boolean for one machine. The request carries only the two company
    ''' identifiers and machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_check_monitor(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Three-element argument array in parameter order. The blocking call holds the calling
        ' thread until the service answers.
        Dim results() As Object = Me.Invoke("fensavo_check_monitor", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_check_monitor(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as the blocking form; asyncState only travels with the
        ' IAsyncResult.
        Return Me.BeginInvoke("fensavo_check_monitor", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_check_monitor(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean unboxed from element 0 once EndInvoke has confirmed the call succeeded.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_check_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_check_monitorAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_check_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate, shared by every later
        ' event-based call of it.
        If (Me.fensavo_check_monitorOperationCompleted Is Nothing) Then
            Me.fensavo_check_monitorOperationCompleted = AddressOf Me.Onfensavo_check_monitorOperationCompleted
        End If
        Me.InvokeAsync("fensavo_check_monitor", New Object() {company_id, company_key, machine_id}, Me.fensavo_check_monitorOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_check_monitorOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: nothing is raised while the event has no subscribers.
        If (Not (Me.fensavo_check_monitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_check_monitorCompleted(Me, New fensavo_check_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request carries only the three identifiers and no process values at all; the Boolean
    ''' reply is the only feedback the client gets.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Argument order matches the parameter order company_id, company_key, machine_id.
        Dim results() As Object = Me.Invoke("fensavo_update_process_values", New Object() {company_id, company_key, machine_id})
        Return CType(results(0), Boolean)
    End Function

    Public Function Beginfensavo_update_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_process_values(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows any fault from the update before the result is unboxed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub fensavo_update_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_update_process_valuesAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_update_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Each operation keeps a separate delegate field, so starting an update does not disturb
        ' the completion routing of a monitor check.
        If (Me.fensavo_update_process_valuesOperationCompleted Is Nothing) Then
            Me.fensavo_update_process_valuesOperationCompleted = AddressOf Me.Onfensavo_update_process_valuesOperationCompleted
        End If
        ' The completion delegate stored just above is the one InvokeAsync calls back on the
        ' captured context.
        Me.InvokeAsync("fensavo_update_process_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_update_process_valuesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_update_process_valuesOperationCompleted(ByVal arg As Object)
        ' Results, Error, Cancelled and UserState are forwarded only when the update event has a
        ' subscriber.
        If (Not (Me.fensavo_update_process_valuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_process_valuesCompleted(Me, New fensavo_update_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a DataSet that is rebuilt on the client from the response XML. Changes to that
    ''' DataSet stay local unless they are sent back through another operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Same three identifiers as the update operation, in the same order.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values", New Object() {company_id, company_key, machine_id})
        ' CType is a reference cast here. If the response holds no DataSet the result is Nothing,
        ' so callers should check it before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke returns the deserialized array, and element 0 is the DataSet or Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_process_valuesAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate is created on first use and shared by every later event-based call of this
        ' operation.
        If (Me.fensavo_get_process_valuesOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_valuesOperationCompleted = AddressOf Me.Onfensavo_get_process_valuesOperationCompleted
        End If
        ' Starts the request and returns at once; the DataSet arrives later through the Completed
        ' event.
        Me.InvokeAsync("fensavo_get_process_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_valuesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_process_valuesOperationCompleted(ByVal arg As Object)
        ' The DataSet is delivered only when a handler is attached; otherwise the response is
        ' discarded after deserialization.
        If (Not (Me.fensavo_get_process_valuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_valuesCompleted(Me, New fensavo_get_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' A separate remote operation with its own SOAPAction and wrapper element, but the same three
    ''' parameters and return type as the process value read above. The client does not choose
    ''' between the two; the caller decides which one to call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_process_values_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The name string includes the _3_0 suffix and must stay identical to this method's name,
        ' or Invoke cannot find the method's SOAP description.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_3_0", New Object() {company_id, company_key, machine_id})
        ' Cast to DataSet, with Nothing passing through unchanged, as in the other DataSet reads.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_process_values_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument array as the blocking _3_0 call.
        Return Me.BeginInvoke("fensavo_get_process_values_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_process_values_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault before the DataSet is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_process_values_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_process_values_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_process_values_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Uses its own delegate field, separate from the one for the non-suffixed read, so the two
        ' operations' completions never cross.
        If (Me.fensavo_get_process_values_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_3_0OperationCompleted = AddressOf Me.Onfensavo_get_process_values_3_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_process_values_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_values_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_process_values_3_0OperationCompleted(ByVal arg As Object)
        ' Nothing is raised for this operation unless its own event has a handler.
        If (Not (Me.fensavo_get_process_values_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_values_3_0Completed(Me, New fensavo_get_process_values_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Seven parameters. arlProcess_values is an Object array, so each element is written with a
    ''' runtime type hint, and its elements must be types the XML serializer can write without extra
    ''' type declarations, such as strings or numbers. p_order and previous_p_order are sent as
    ''' separate strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_100_100_analysis", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_100_100_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal previous_p_order As String, ByVal arlProcess_values() As Object) As System.Data.DataSet
        ' Argument order is company_id, company_key, machine_id, strTable_name, p_order,
        ' previous_p_order, arlProcess_values. Swapping the two order strings would still compile,
        ' because both are String, but it would send each value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_100_100_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, previous_p_order, arlProcess_values})
        ' The analysis result comes back as a DataSet, or Nothing if the response carries none.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_100_100_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal previous_p_order As String, ByVal arlProcess_values() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven-element array must keep exactly the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_100_100_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, previous_p_order, arlProcess_values}, callback, asyncState)
    End Function

    Public Function Endfensavo_100_100_analysis(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Read after EndInvoke has confirmed success, the same as the other DataSet operations.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_100_100_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal previous_p_order As String, ByVal arlProcess_values() As Object)
        ' Passes every argument through unchanged, with userState Nothing.
        Me.fensavo_100_100_analysisAsync(company_id, company_key, machine_id, strTable_name, p_order, previous_p_order, arlProcess_values, Nothing)
    End Sub

    Public Overloads Sub fensavo_100_100_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal previous_p_order As String, ByVal arlProcess_values() As Object, ByVal userState As Object)
        ' The completion delegate for this analysis is created once and reused for all later
        ' event-based analysis calls.
        If (Me.fensavo_100_100_analysisOperationCompleted Is Nothing) Then
            Me.fensavo_100_100_analysisOperationCompleted = AddressOf Me.Onfensavo_100_100_analysisOperationCompleted
        End If
        ' The object array is handed to InvokeAsync as is, and serialization happens off the
        ' calling thread, so arlProcess_values should not be changed until the call completes.
        Me.InvokeAsync("fensavo_100_100_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, previous_p_order, arlProcess_values}, Me.fensavo_100_100_analysisOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_100_100_analysisOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_100_100_analysisCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The analysis result reaches only the handlers of this operation's Completed event.
            RaiseEvent fensavo_100_100_analysisCompleted(Me, New fensavo_100_100_analysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' iRow_count is sent as an integer element. The proxy does not range-check it, so zero or
    ''' negative values reach the service unchanged. This operation takes no machine_id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_previously_run_order_by_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_previously_run_order_by_tool(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal iRow_count As Integer) As System.Data.DataSet
        ' The array order is p_order then iRow_count, matching the signature. The mixed String and
        ' Integer types make a swap in this array fail during serialization rather than pass
        ' silently.
        Dim results() As Object = Me.Invoke("fensavo_get_previously_run_order_by_tool", New Object() {company_id, company_key, p_order, iRow_count})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_previously_run_order_by_tool(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal iRow_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking call's argument array, with callback and asyncState kept on the
        ' client.
        Return Me.BeginInvoke("fensavo_get_previously_run_order_by_tool", New Object() {company_id, company_key, p_order, iRow_count}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_previously_run_order_by_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_previously_run_order_by_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal iRow_count As Integer)
        ' Convenience overload with userState Nothing.
        Me.fensavo_get_previously_run_order_by_toolAsync(company_id, company_key, p_order, iRow_count, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_previously_run_order_by_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal iRow_count As Integer, ByVal userState As Object)
        ' Lazy delegate creation, as for the other operations.
        If (Me.fensavo_get_previously_run_order_by_toolOperationCompleted Is Nothing) Then
            Me.fensavo_get_previously_run_order_by_toolOperationCompleted = AddressOf Me.Onfensavo_get_previously_run_order_by_toolOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_previously_run_order_by_tool", New Object() {company_id, company_key, p_order, iRow_count}, Me.fensavo_get_previously_run_order_by_toolOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_previously_run_order_by_toolOperationCompleted(ByVal arg As Object)
        ' The handler exits quietly when no subscriber is attached.
        If (Not (Me.fensavo_get_previously_run_order_by_toolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_previously_run_order_by_toolCompleted(Me, New fensavo_get_previously_run_order_by_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Here iRow_count comes after the Object array, unlike the previous-order lookup where it
    ''' follows p_order. The array positions below must follow this signature and not the other one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_running_order_cadas_analysis", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_running_order_cadas_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal arlProcess_values() As Object, ByVal iRow_count As Integer) As System.Data.DataSet
        ' The Object array element sits between p_order and iRow_count. A caller building the
        ' array by hand must keep that position, or the values would be serialized against the
        ' wrong parameters.
        Dim results() As Object = Me.Invoke("fensavo_running_order_cadas_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, arlProcess_values, iRow_count})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_running_order_cadas_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal arlProcess_values() As Object, ByVal iRow_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven-element order as the blocking call.
        Return Me.BeginInvoke("fensavo_running_order_cadas_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, arlProcess_values, iRow_count}, callback, asyncState)
    End Function

    Public Function Endfensavo_running_order_cadas_analysis(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault before element 0 is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_running_order_cadas_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal arlProcess_values() As Object, ByVal iRow_count As Integer)
        Me.fensavo_running_order_cadas_analysisAsync(company_id, company_key, machine_id, strTable_name, p_order, arlProcess_values, iRow_count, Nothing)
    End Sub

    Public Overloads Sub fensavo_running_order_cadas_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strTable_name As String, ByVal p_order As String, ByVal arlProcess_values() As Object, ByVal iRow_count As Integer, ByVal userState As Object)
        ' Separate delegate field from the _3_0 analysis, so the two variants report through
        ' different events.
        If (Me.fensavo_running_order_cadas_analysisOperationCompleted Is Nothing) Then
            Me.fensavo_running_order_cadas_analysisOperationCompleted = AddressOf Me.Onfensavo_running_order_cadas_analysisOperationCompleted
        End If
        Me.InvokeAsync("fensavo_running_order_cadas_analysis", New Object() {company_id, company_key, machine_id, strTable_name, p_order, arlProcess_values, iRow_count}, Me.fensavo_running_order_cadas_analysisOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_running_order_cadas_analysisOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_running_order_cadas_analysisCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The analysis DataSet is forwarded inside the operation-specific event args only when
            ' a handler is attached.
            RaiseEvent fensavo_running_order_cadas_analysisCompleted(Me, New fensavo_running_order_cadas_analysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The _3_0 form replaces the table name and Object array with a single process_value string.
    ''' The request therefore has six elements, and the XML types are all plain strings plus one
    ''' integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_running_order_cadas_analysis_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_running_order_cadas_analysis_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As String, ByVal process_value As String, ByVal iRow_count As Integer) As System.Data.DataSet
        ' Argument order is company_id, company_key, machine_id, p_order, process_value,
        ' iRow_count. The five leading strings can be misordered without any compiler error.
        Dim results() As Object = Me.Invoke("fensavo_running_order_cadas_analysis_3_0", New Object() {company_id, company_key, machine_id, p_order, process_value, iRow_count})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_running_order_cadas_analysis_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six-element array as the blocking _3_0 analysis.
        Return Me.BeginInvoke("fensavo_running_order_cadas_analysis_3_0", New Object() {company_id, company_key, machine_id, p_order, process_value, iRow_count}, callback, asyncState)
    End Function

    Public Function Endfensavo_running_order_cadas_analysis_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows faults, then element 0 is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As String, ByVal process_value As String, ByVal iRow_count As Integer)
        ' Forwards to the full overload with userState Nothing.
        Me.fensavo_running_order_cadas_analysis_3_0Async(company_id, company_key, machine_id, p_order, process_value, iRow_count, Nothing)
    End Sub

    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal p_order As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal userState As Object)
        ' The completion delegate for this operation is created once and then reused.
        If (Me.fensavo_running_order_cadas_analysis_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_running_order_cadas_analysis_3_0OperationCompleted = AddressOf Me.Onfensavo_running_order_cadas_analysis_3_0OperationCompleted
        End If
        ' Starts the _3_0 analysis; completion is routed through the delegate stored in the field
        ' set just above.
        Me.InvokeAsync("fensavo_running_order_cadas_analysis_3_0", New Object() {company_id, company_key, machine_id, p_order, process_value, iRow_count}, Me.fensavo_running_order_cadas_analysis_3_0OperationCompleted, userState)
    End Sub

End Class
