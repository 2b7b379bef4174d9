' Client-side proxy methods that send SOAP requests over HTTP to a remote web service for activity
' history, card-based activity actions, performed checklists, SF113 data, object data, numbered
' SQL queries with tags, and assembly parts and instructions. Most operations come in three call
' styles that share one operation name: a blocking method returning a DataSet, a Begin/End pair
' for the IAsyncResult pattern, and two ...Async overloads that finish by raising a ...Completed
' event. In every style, the name string and the order of the argument array must match the
' attributed blocking method, because the base class uses that method's signature to build the
' request and read the response. The Async route creates one completion callback per operation on
' first use and keeps it in a field. That callback copies the results, error, cancellation flag
' and userState into the operation's event.
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Shorter overload that passes Nothing as userState. Completion handlers therefore cannot tell
    ''' this call apart from other calls started the same way. Use the five-argument overload when
    ''' several history requests may be outstanding at once.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal value As String)
        Me.fensavo_get_internal_activity_historyAsync(company_id, company_key, type, value, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once without blocking. The outcome arrives later through the completed-event path
    ''' below, posted to the synchronization context that was current when this call started. For a
    ''' UI thread, that means handlers run back on that thread.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal value As String, ByVal userState As Object)
        ' The callback delegate is created only on the first call and stored in the field, so
        ' every later call reuses the same instance.
        If (Me.fensavo_get_internal_activity_historyOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_historyOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_historyOperationCompleted
        End If
        ' The operation name must match the remote operation exactly. The four values must stay in
        ' parameter order, because they are serialized by position into the wrapped request
        ' element. The userState object is what handlers and CancelAsync use to identify this
        ' particular call.
        Me.InvokeAsync("fensavo_get_internal_activity_history", New Object() {company_id, company_key, type, value}, Me.fensavo_get_internal_activity_historyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished InvokeAsync call of this operation, after a result, an error or
    ''' a cancellation. The arg value is the completion object the base class builds from the
    ''' response.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_historyOperationCompleted(ByVal arg As Object)
        ' fensavo_get_internal_activity_historyCompletedEvent is the hidden field VB keeps for the
        ' event, and it is Nothing while no handler is attached. In that case the result is
        ' dropped, and so is any server or transport error, and nothing is thrown.
        If (Not (Me.fensavo_get_internal_activity_historyCompletedEvent) Is Nothing) Then
            ' The cast succeeds for calls started above, because InvokeAsync hands its callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, the Error, the Cancelled flag and the caller's userState are
            ' passed on unchanged. Handlers should inspect Error and Cancelled before using any
            ' returned data.
            RaiseEvent fensavo_get_internal_activity_historyCompleted(Me, New fensavo_get_internal_activity_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction header. The two namespaces qualify the request and
    ''' response wrapper elements. With Literal use and Wrapped style, each argument becomes a child
    ''' element named after its VB parameter, so renaming a parameter here changes the XML the
    ''' server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_id_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_action_id_card_no(ByVal company_id As String, ByVal company_key As String, ByVal action_id As Integer, ByVal card_no As String) As System.Data.DataSet
        ' Blocks the calling thread until the HTTP response is read. A SOAP fault returned by the
        ' server is thrown here as a SoapException, and an HTTP or network failure as a
        ' WebException, rather than coming back as an empty DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_id_card_no", New Object() {company_id, company_key, action_id, card_no})
        ' Invoke puts the return value at index 0, followed by any out parameters. This operation
        ' has no out parameters, so only index 0 is read. CType of Nothing yields Nothing, so a
        ' response without a DataSet reaches the caller as Nothing rather than as an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request and returns immediately. The callback is not posted to the caller's
    ''' synchronization context, and asyncState comes back through IAsyncResult.AsyncState. Every
    ''' Begin call should be paired with one End call.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_action_id_card_no(ByVal company_id As String, ByVal company_key As String, ByVal action_id As Integer, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_action_id_card_no", New Object() {company_id, company_key, action_id, card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult that the matching Begin method returned. It waits if the request is
    ''' still running, and it rethrows any fault or network error the request met, so failures of a
    ''' Begin call surface here.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_action_id_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, like the other short overloads. Concurrent card lookups started
    ''' through this overload cannot be told apart in the completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_action_id_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal action_id As Integer, ByVal card_no As String)
        Me.fensavo_get_internal_activity_action_id_card_noAsync(company_id, company_key, action_id, card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based variant. Unlike Begin/End, completion is reported by raising the ...Completed
    ''' event on the caller's context. The userState given here comes back in the event args and
    ''' identifies the call for CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_action_id_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal action_id As Integer, ByVal card_no As String, ByVal userState As Object)
        ' Lazily binds the completion method. A single delegate per operation is enough, because
        ' calls are distinguished by userState, not by delegate.
        If (Me.fensavo_get_internal_activity_action_id_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_action_id_card_noOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_id_card_noOperationCompleted
        End If
        ' action_id is an Integer and card_no a String. Their positions here match both the
        ' blocking method and the Begin method, and all three arrays must change together if the
        ' signature changes.
        Me.InvokeAsync("fensavo_get_internal_activity_action_id_card_no", New Object() {company_id, company_key, action_id, card_no}, Me.fensavo_get_internal_activity_action_id_card_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion method for the card-based action lookup. It follows the same forward-or-drop rule
    ''' as the history handler.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_action_id_card_noOperationCompleted(ByVal arg As Object)
        ' The explicit check only avoids building event args when nobody listens. In VB,
        ' RaiseEvent with no subscribers already does nothing.
        If (Not (Me.fensavo_get_internal_activity_action_id_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each operation has its own event args type. It is given the whole Results array, not
            ' just the DataSet at index 0.
            RaiseEvent fensavo_get_internal_activity_action_id_card_noCompleted(Me, New fensavo_get_internal_activity_action_id_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares namespaces, encoding and parameter style with the other operations. Only the
    ''' SOAPAction suffix differs, and it must match the operation name the service expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_performed_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_performed_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As System.Data.DataSet
        ' Three arguments here. Adding or reordering a parameter means updating this array, the
        ' Begin and Async arrays, and all the signatures in the same order.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_performed_checklist", New Object() {company_id, company_key, record_link})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin form for the checklist lookup. record_link travels as an Integer, so it is written
    ''' as a number in the request.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_performed_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_performed_checklist", New Object() {company_id, company_key, record_link}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows errors from the checklist request. The cast at index 0 behaves as in the blocking
    ''' method and yields Nothing when no DataSet came back.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_performed_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without userState. It forwards Nothing, so at most one checklist call started this
    ''' way can be identified in handlers.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_performed_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
        Me.fensavo_get_internal_activity_performed_checklistAsync(company_id, company_key, record_link, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the checklist request and returns. The handler is bound once and reused on later
    ''' calls.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_performed_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
        If (Me.fensavo_get_internal_activity_performed_checklistOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_performed_checklistOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_performed_checklistOperationCompleted
        End If
        ' The argument array mirrors the blocking method's parameter order: company_id,
        ' company_key, then record_link.
        Me.InvokeAsync("fensavo_get_internal_activity_performed_checklist", New Object() {company_id, company_key, record_link}, Me.fensavo_get_internal_activity_performed_checklistOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards checklist results to subscribers of the completed event. Without a subscriber,
    ''' nothing is raised.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_performed_checklistOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_internal_activity_performed_checklistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when CancelAsync was called with this call's userState before the
            ' response was handled.
            RaiseEvent fensavo_get_internal_activity_performed_checklistCompleted(Me, New fensavo_get_internal_activity_performed_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SOAPAction and namespaces for the SF113 data operation. The action is case-sensitive text
    ''' that must equal the name passed to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF113_data_fensavo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_SF113_data_fensavo(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String) As System.Data.DataSet
        ' strCurrent_card_no is written under an element named after that VB parameter. The prefix
        ' is therefore part of the message, not only a local naming habit.
        Dim results() As Object = Me.Invoke("fensavo_get_SF113_data_fensavo", New Object() {company_id, company_key, strCurrent_card_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form for the SF113 request. Exceptions raised while sending are delivered through the
    ''' End method rather than thrown here.
    ''' </summary>
    Public Function Beginfensavo_get_SF113_data_fensavo(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_SF113_data_fensavo", New Object() {company_id, company_key, strCurrent_card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be called once per Begin call, with that call's IAsyncResult. Passing a result from
    ''' another operation is not supported.
    ''' </summary>
    Public Function Endfensavo_get_SF113_data_fensavo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState. Concurrent SF113 calls started through this overload share
    ''' the same state value in their events.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF113_data_fensavoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String)
        Me.fensavo_get_SF113_data_fensavoAsync(company_id, company_key, strCurrent_card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the SF113 request without blocking. The response is reported by the event below on
    ''' the context captured here.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF113_data_fensavoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_SF113_data_fensavoOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF113_data_fensavoOperationCompleted = AddressOf Me.Onfensavo_get_SF113_data_fensavoOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking and Begin forms.
        Me.InvokeAsync("fensavo_get_SF113_data_fensavo", New Object() {company_id, company_key, strCurrent_card_no}, Me.fensavo_get_SF113_data_fensavoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the SF113 completed event only when at least one handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_SF113_data_fensavoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF113_data_fensavoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any SoapException or WebException the request produced. It is handed
            ' to the event instead of being thrown.
            RaiseEvent fensavo_get_SF113_data_fensavoCompleted(Me, New fensavo_get_SF113_data_fensavoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Attribute for the object-data operation. Its two Integer arguments serialize as numeric
    ''' elements named iType and iObject_ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_object_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_attention_get_object_data(ByVal company_id As String, ByVal company_key As String, ByVal iType As Integer, ByVal iObject_ID As Integer) As System.Data.DataSet
        ' Both integer values are boxed into the Object array. Their positions after the two
        ' company arguments must not change.
        Dim results() As Object = Me.Invoke("fensavo_attention_get_object_data", New Object() {company_id, company_key, iType, iObject_ID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form for the object-data request. asyncState is returned unchanged through the
    ''' IAsyncResult for the caller's own bookkeeping.
    ''' </summary>
    Public Function Beginfensavo_attention_get_object_data(ByVal company_id As String, ByVal company_key As String, ByVal iType As Integer, ByVal iObject_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_attention_get_object_data", New Object() {company_id, company_key, iType, iObject_ID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the object-data request if needed and returns the DataSet at index 0, or Nothing
    ''' when none came back.
    ''' </summary>
    Public Function Endfensavo_attention_get_object_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload that uses Nothing as userState for the object-data request.
    ''' </summary>
    Public Overloads Sub fensavo_attention_get_object_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal iType As Integer, ByVal iObject_ID As Integer)
        Me.fensavo_attention_get_object_dataAsync(company_id, company_key, iType, iObject_ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based object-data request. The callback field is filled on first use and shared by
    ''' later calls.
    ''' </summary>
    Public Overloads Sub fensavo_attention_get_object_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal iType As Integer, ByVal iObject_ID As Integer, ByVal userState As Object)
        If (Me.fensavo_attention_get_object_dataOperationCompleted Is Nothing) Then
            Me.fensavo_attention_get_object_dataOperationCompleted = AddressOf Me.Onfensavo_attention_get_object_dataOperationCompleted
        End If
        ' The order iType then iObject_ID matches the blocking method's parameters.
        Me.InvokeAsync("fensavo_attention_get_object_data", New Object() {company_id, company_key, iType, iObject_ID}, Me.fensavo_attention_get_object_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion method for the object-data request. It is reached only through the delegate
    ''' stored above.
    ''' </summary>
    Private Sub Onfensavo_attention_get_object_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_attention_get_object_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState unchanged into the object-data event
            ' args.
            RaiseEvent fensavo_attention_get_object_dataCompleted(Me, New fensavo_attention_get_object_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes only the company arguments, so its request wrapper holds just those two
    ''' elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_started_activities_with_checklists", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_started_activities_with_checklists(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The two-element array still has to match the parameter order of the attributed method.
        Dim results() As Object = Me.Invoke("fensavo_get_started_activities_with_checklists", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form with no operation-specific arguments besides the company pair.
    ''' </summary>
    Public Function Beginfensavo_get_started_activities_with_checklists(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_started_activities_with_checklists", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet of started activities, or Nothing when the response holds none.
    ''' </summary>
    Public Function Endfensavo_get_started_activities_with_checklists(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState for the started-activities request.
    ''' </summary>
    Public Overloads Sub fensavo_get_started_activities_with_checklistsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_started_activities_with_checklistsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the started-activities request without blocking and reports the outcome by event.
    ''' </summary>
    Public Overloads Sub fensavo_get_started_activities_with_checklistsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_started_activities_with_checklistsOperationCompleted Is Nothing) Then
            Me.fensavo_get_started_activities_with_checklistsOperationCompleted = AddressOf Me.Onfensavo_get_started_activities_with_checklistsOperationCompleted
        End If
        ' Only company_id and company_key are sent, in that order.
        Me.InvokeAsync("fensavo_get_started_activities_with_checklists", New Object() {company_id, company_key}, Me.fensavo_get_started_activities_with_checklistsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards started-activities results to subscribers. Without subscribers, nothing is raised.
    ''' </summary>
    Private Sub Onfensavo_get_started_activities_with_checklistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_started_activities_with_checklistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_started_activities_with_checklistsCompleted(Me, New fensavo_get_started_activities_with_checklistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation that runs a query selected by sql_query_no, with its tags passed as one string
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_with_tags", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_sql_with_tags(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dtTags As String) As System.Data.DataSet
        ' dtTags is sent as plain text. The client applies no encoding beyond the XML escaping the
        ' serializer does, so any structure inside the string is not checked here.
        Dim results() As Object = Me.Invoke("fensavo_execute_sql_with_tags", New Object() {company_id, company_key, sql_query_no, dtTags})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the string-tag query. Its arguments and their order are the same as in the
    ''' blocking method.
    ''' </summary>
    Public Function Beginfensavo_execute_sql_with_tags(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dtTags As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_execute_sql_with_tags", New Object() {company_id, company_key, sql_query_no, dtTags}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows errors from the string-tag query and returns the DataSet at index 0.
    ''' </summary>
    Public Function Endfensavo_execute_sql_with_tags(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState for the string-tag query.
    ''' </summary>
    Public Overloads Sub fensavo_execute_sql_with_tagsAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dtTags As String)
        Me.fensavo_execute_sql_with_tagsAsync(company_id, company_key, sql_query_no, dtTags, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based string-tag query. The delegate is cached in its own field, separate from the
    ''' DataSet-tag operation.
    ''' </summary>
    Public Overloads Sub fensavo_execute_sql_with_tagsAsync(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dtTags As String, ByVal userState As Object)
        If (Me.fensavo_execute_sql_with_tagsOperationCompleted Is Nothing) Then
            Me.fensavo_execute_sql_with_tagsOperationCompleted = AddressOf Me.Onfensavo_execute_sql_with_tagsOperationCompleted
        End If
        ' Uses the string-tag operation name. Sending this array under the other operation's name
        ' would not fit that operation's DataSet parameter.
        Me.InvokeAsync("fensavo_execute_sql_with_tags", New Object() {company_id, company_key, sql_query_no, dtTags}, Me.fensavo_execute_sql_with_tagsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion method for the string-tag query. It raises its own event, not the one for the
    ''' DataSet-tag variant.
    ''' </summary>
    Private Sub Onfensavo_execute_sql_with_tagsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_execute_sql_with_tagsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_execute_sql_with_tagsCompleted(Me, New fensavo_execute_sql_with_tagsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_execute_sql_with_tags_15_2_145", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_execute_sql_with_tags_15_2_145(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet) As System.Data.DataSet
        ' This is a separate operation from fensavo_execute_sql_with_tags, and here the tags
        ' travel as a DataSet serialized into the message instead of as one string. Switching
        ' between the two changes the wire format, not only the parameter type.
        Dim results() As Object = Me.Invoke("fensavo_execute_sql_with_tags_15_2_145", New Object() {company_id, company_key, sql_query_no, dsTags})
        ' Reads the returned DataSet at index 0, as the other operations do.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' A DataSet is written as inline schema plus a diffgram. Pending row changes and deleted rows
    ''' are therefore part of the payload, not only the current rows.
    ''' </summary>
    Public Function Beginfensavo_execute_sql_with_tags_15_2_145(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_execute_sql_with_tags_15_2_145", New Object() {company_id, company_key, sql_query_no, dsTags}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the DataSet-tag call and rethrows any fault or network error it met.
    ''' </summary>
    Public Function Endfensavo_execute_sql_with_tags_15_2_145(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState for the DataSet-tag query.
    ''' </summary>
    Public Overloads Sub fensavo_execute_sql_with_tags_15_2_145Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet)
        Me.fensavo_execute_sql_with_tags_15_2_145Async(company_id, company_key, sql_query_no, dsTags, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based DataSet-tag query. Its completion delegate and event are separate from those of
    ''' the string-tag query.
    ''' </summary>
    Public Overloads Sub fensavo_execute_sql_with_tags_15_2_145Async(ByVal company_id As String, ByVal company_key As String, ByVal sql_query_no As Integer, ByVal dsTags As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_execute_sql_with_tags_15_2_145OperationCompleted Is Nothing) Then
            Me.fensavo_execute_sql_with_tags_15_2_145OperationCompleted = AddressOf Me.Onfensavo_execute_sql_with_tags_15_2_145OperationCompleted
        End If
        ' The DataSet goes fourth in the array, after sql_query_no, matching the attributed
        ' method.
        Me.InvokeAsync("fensavo_execute_sql_with_tags_15_2_145", New Object() {company_id, company_key, sql_query_no, dsTags}, Me.fensavo_execute_sql_with_tags_15_2_145OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the DataSet-tag completed event only when handlers are attached.
    ''' </summary>
    Private Sub Onfensavo_execute_sql_with_tags_15_2_145OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_execute_sql_with_tags_15_2_145CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_execute_sql_with_tags_15_2_145Completed(Me, New fensavo_execute_sql_with_tags_15_2_145CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Attribute for the assigned-parts list. It takes only the company arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_assigned_parts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocks until the assigned-parts DataSet arrives. Server faults throw here.
        Dim results() As Object = Me.Invoke("fensavo_get_assembly_assigned_parts", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form for the assigned-parts request with only the company pair.
    ''' </summary>
    Public Function Beginfensavo_get_assembly_assigned_parts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_assembly_assigned_parts", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the assigned-parts DataSet, or Nothing, and rethrows errors from the call.
    ''' </summary>
    Public Function Endfensavo_get_assembly_assigned_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState for the assigned-parts request.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_assembly_assigned_partsAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based assigned-parts request. The completion delegate is created once and reused.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_assigned_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_assembly_assigned_partsOperationCompleted Is Nothing) Then
            Me.fensavo_get_assembly_assigned_partsOperationCompleted = AddressOf Me.Onfensavo_get_assembly_assigned_partsOperationCompleted
        End If
        ' This operation is distinct from the with-machine variant. Its array has only the two
        ' company values.
        Me.InvokeAsync("fensavo_get_assembly_assigned_parts", New Object() {company_id, company_key}, Me.fensavo_get_assembly_assigned_partsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards assigned-parts results, errors and cancellation to the event.
    ''' </summary>
    Private Sub Onfensavo_get_assembly_assigned_partsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_assembly_assigned_partsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_assembly_assigned_partsCompleted(Me, New fensavo_get_assembly_assigned_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is split with &amp; across two lines. Because the pieces are constants,
    ''' they join into the single full operation name with no break.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_assigned_parts_with_mach" & _ 
        "ine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_assembly_assigned_parts_with_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal has_instructions As Boolean) As System.Data.DataSet
        ' has_instructions is a Boolean, so it is serialized as the text true or false. machine_id
        ' is sent as a string.
        Dim results() As Object = Me.Invoke("fensavo_get_assembly_assigned_parts_with_machine", New Object() {company_id, company_key, machine_id, has_instructions})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the with-machine request. machine_id comes before has_instructions, as in the
    ''' blocking method.
    ''' </summary>
    Public Function Beginfensavo_get_assembly_assigned_parts_with_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal has_instructions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_assembly_assigned_parts_with_machine", New Object() {company_id, company_key, machine_id, has_instructions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the filtered parts DataSet at index 0, or Nothing, after rethrowing any error from
    ''' the request.
    ''' </summary>
    Public Function Endfensavo_get_assembly_assigned_parts_with_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState for the with-machine request.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_assigned_parts_with_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal has_instructions As Boolean)
        Me.fensavo_get_assembly_assigned_parts_with_machineAsync(company_id, company_key, machine_id, has_instructions, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based with-machine request. It keeps its own cached delegate and event, separate from
    ''' the plain assigned-parts call.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_assigned_parts_with_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal has_instructions As Boolean, ByVal userState As Object)
        If (Me.fensavo_get_assembly_assigned_parts_with_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_assembly_assigned_parts_with_machineOperationCompleted = AddressOf Me.Onfensavo_get_assembly_assigned_parts_with_machineOperationCompleted
        End If
        ' The four values follow the same order as every other form of this operation.
        Me.InvokeAsync("fensavo_get_assembly_assigned_parts_with_machine", New Object() {company_id, company_key, machine_id, has_instructions}, Me.fensavo_get_assembly_assigned_parts_with_machineOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion method for the with-machine request.
    ''' </summary>
    Private Sub Onfensavo_get_assembly_assigned_parts_with_machineOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_assembly_assigned_parts_with_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_assembly_assigned_parts_with_machineCompleted(Me, New fensavo_get_assembly_assigned_parts_with_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Attribute for the assembly-instructions operation. part_no is declared as an Integer, so it
    ''' is written as a number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_instructions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_assembly_instructions(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer) As System.Data.DataSet
        ' Blocks until the instructions DataSet for part_no is returned, or until a fault is
        ' thrown.
        Dim results() As Object = Me.Invoke("fensavo_get_assembly_instructions", New Object() {company_id, company_key, part_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the instructions request. The callback and asyncState do not go into the
    ''' message.
    ''' </summary>
    Public Function Beginfensavo_get_assembly_instructions(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_assembly_instructions", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the instructions request and returns its DataSet, or Nothing when none was sent
    ''' back.
    ''' </summary>
    Public Function Endfensavo_get_assembly_instructions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as userState for the instructions request.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer)
        Me.fensavo_get_assembly_instructionsAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based instructions request. It binds its completion method on first use.
    ''' </summary>
    Public Overloads Sub fensavo_get_assembly_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal userState As Object)
        If (Me.fensavo_get_assembly_instructionsOperationCompleted Is Nothing) Then
            Me.fensavo_get_assembly_instructionsOperationCompleted = AddressOf Me.Onfensavo_get_assembly_instructionsOperationCompleted
        End If
        ' The array of company_id, company_key and part_no matches the blocking method's
        ' signature.
        Me.InvokeAsync("fensavo_get_assembly_instructions", New Object() {company_id, company_key, part_no}, Me.fensavo_get_assembly_instructionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion method in this part of the class. It forwards instruction results only when
    ''' a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_assembly_instructionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_assembly_instructionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState go into the instructions event args, which
            ' handlers should check for Error before reading the data.
            RaiseEvent fensavo_get_assembly_instructionsCompleted(Me, New fensavo_get_assembly_instructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
