' Client-side SOAP calls to a remote service that handles sign-outs, work and planned orders,
' shift run times, mobile status sync, report-run schedule fields and saved report settings. Each
' operation comes in up to four forms: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, an event-based Async call through InvokeAsync, and a private handler
' that turns the base class's completion into a typed Completed event. In every form the reply is
' an Object array whose first element is the return value. The only state the Async path keeps is
' a callback delegate per operation, created on first use and cached, plus the matching event.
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
        ''' fensavo_create_card_history_record. The subscriber test comes first, so nothing is cast
        ''' or allocated when no handler is attached. In that case the result, and any error the
        ''' call produced, are dropped without notice.
        ''' </summary>
        Private Sub Onfensavo_create_card_history_recordOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_card_history_recordCompletedEvent) Is Nothing) Then
                ' The base class hands the completion over as Object through a SendOrPostCallback,
                ' so the cast is needed to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still raises the event. The exception arrives in
                ' Error instead of being thrown, and the caller's userState is passed back
                ' unchanged so the handler can match the reply to its request.
                RaiseEvent fensavo_create_card_history_recordCompleted(Me, New fensavo_create_card_history_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and both namespaces must match the service's description exactly. With
        ''' Literal use and Wrapped style, the three arguments are sent as child elements of a
        ''' wrapper element named after the operation, and the reply is read from the matching
        ''' response wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_sign_out_all", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_sign_out_all(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' stay equal to the function name. The arguments are matched to parameters by
            ' position, so the array order must follow the signature. A server error response is
            ' thrown here as an exception.
            Dim results() As Object = Me.Invoke("fensavo_sign_out_all", New Object() {company_id, company_key, machine_id})
            ' results(0) is the operation's return value, and any out values would follow it. If
            ' the reply element is empty, CType leaves the String as Nothing, so callers should
            ' not assume text comes back.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the response arrives,
        ''' on a thread the runtime picks, and asyncState comes back through the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_sign_out_all(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_sign_out_all", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_sign_out_all(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet. Errors from the request are
            ' rethrown only here, so a Begin without a matching End never reports failure. The
            ' IAsyncResult must be the one this operation's Begin call returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a handler serving several overlapping calls cannot tell
        ''' this one apart by its state.
        ''' </summary>
        Public Overloads Sub fensavo_sign_out_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_sign_out_allAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_sign_out_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created on the first Async call and kept in the field, so every
            ' later call reuses the same instance.
            If (Me.fensavo_sign_out_allOperationCompleted Is Nothing) Then
                Me.fensavo_sign_out_allOperationCompleted = AddressOf Me.Onfensavo_sign_out_allOperationCompleted
            End If
            ' InvokeAsync returns at once. On completion the cached callback is posted through the
            ' synchronization context captured at this point, so a call started on a UI thread
            ' reports back on that thread. userState is also the value CancelAsync takes to cancel
            ' this call.
            Me.InvokeAsync("fensavo_sign_out_all", New Object() {company_id, company_key, machine_id}, Me.fensavo_sign_out_allOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_sign_out_allOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion is ignored and the returned String is lost.
            If (Not (Me.fensavo_sign_out_allCompletedEvent) Is Nothing) Then
                ' Same cast as in the other handlers: the base class supplies the completion as
                ' Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is wrapped, so the typed args hold the reply exactly as
                ' Invoke would have returned it.
                RaiseEvent fensavo_sign_out_allCompleted(Me, New fensavo_sign_out_allCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as fensavo_sign_out_all. Here the reply element carries a
        ''' boolean, and the third argument is a work order number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_existing_wo", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_existing_wo(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String) As Boolean
            ' strWork_order_no is sent unchanged as element text. This side does no trimming or
            ' validation, so " 123" and "123" reach the server as different values.
            Dim results() As Object = Me.Invoke("fensavo_check_existing_wo", New Object() {company_id, company_key, strWork_order_no})
            ' Under VB conversion rules, CType of a Nothing Object to Boolean gives False. An
            ' empty reply therefore reads the same as a "no such order" answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_existing_wo(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the work-order check; callback and asyncState behave as in the
            ' other Begin methods.
            Return Me.BeginInvoke("fensavo_check_existing_wo", New Object() {company_id, company_key, strWork_order_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_existing_wo(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Errors from the request are rethrown only at this point, not at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, a Nothing result converts to False, not to an exception.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one.
        ''' </summary>
        Public Overloads Sub fensavo_check_existing_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String)
            Me.fensavo_check_existing_woAsync(company_id, company_key, strWork_order_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_existing_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_check_existing_woOperationCompleted Is Nothing) Then
                Me.fensavo_check_existing_woOperationCompleted = AddressOf Me.Onfensavo_check_existing_woOperationCompleted
            End If
            ' Returns at once. The Boolean answer arrives later through
            ' fensavo_check_existing_woCompleted.
            Me.InvokeAsync("fensavo_check_existing_wo", New Object() {company_id, company_key, strWork_order_no}, Me.fensavo_check_existing_woOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_existing_woOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the answer and any error are discarded.
            If (Not (Me.fensavo_check_existing_woCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel with the Results array so the handler can
                ' tell a False answer from a failed call.
                RaiseEvent fensavo_check_existing_woCompleted(Me, New fensavo_check_existing_woCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for the planned-order delete. The record is chosen by card_no,
        ''' and the server's reply comes back as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_planned_order", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String
            ' The argument order company_id, company_key, card_no must follow the signature,
            ' because Invoke maps the array to parameters by position.
            Dim results() As Object = Me.Invoke("fensavo_delete_planned_order", New Object() {company_id, company_key, card_no})
            ' Returns whatever String the server sent. This side does not interpret it as success
            ' or failure, and an empty reply gives Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_delete_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the delete; nothing is sent differently from the blocking call.
            Return Me.BeginInvoke("fensavo_delete_planned_order", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_planned_order(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the delete request and returns the server's String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_delete_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_delete_planned_orderAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_delete_planned_orderOperationCompleted Is Nothing) Then
                Me.fensavo_delete_planned_orderOperationCompleted = AddressOf Me.Onfensavo_delete_planned_orderOperationCompleted
            End If
            ' The delete request goes out immediately. Its String reply is delivered through
            ' fensavo_delete_planned_orderCompleted on the captured context.
            Me.InvokeAsync("fensavo_delete_planned_order", New Object() {company_id, company_key, card_no}, Me.fensavo_delete_planned_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_planned_orderOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of the delete is never seen by the caller.
            If (Not (Me.fensavo_delete_planned_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_planned_orderCompleted(Me, New fensavo_delete_planned_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for the shift history query. Unlike the calls above, it mixes an
        ''' Integer argument with strings and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_run_time_historical_shifts", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_run_time_historical_shifts(ByVal company_id As String, ByVal company_key As String, ByVal shifts_back As Integer, ByVal machine_id As String) As System.Data.DataSet
            ' shifts_back is boxed as an Integer and written as an int element. A value such as 3
            ' is sent as 3, and this side checks no range, so zero or negative values also reach
            ' the server.
            Dim results() As Object = Me.Invoke("fensavo_get_run_time_historical_shifts", New Object() {company_id, company_key, shifts_back, machine_id})
            ' The DataSet is rebuilt from the schema and rows in the reply. An empty reply yields
            ' Nothing, so callers should check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_run_time_historical_shifts(ByVal company_id As String, ByVal company_key As String, ByVal shifts_back As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here must match the blocking call: company_id, company_key,
            ' shifts_back, machine_id.
            Return Me.BeginInvoke("fensavo_get_run_time_historical_shifts", New Object() {company_id, company_key, shifts_back, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_run_time_historical_shifts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the query if needed, rethrows any error, then returns the rebuilt DataSet
            ' or Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_run_time_historical_shiftsAsync(ByVal company_id As String, ByVal company_key As String, ByVal shifts_back As Integer, ByVal machine_id As String)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_get_run_time_historical_shiftsAsync(company_id, company_key, shifts_back, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_run_time_historical_shiftsAsync(ByVal company_id As String, ByVal company_key As String, ByVal shifts_back As Integer, ByVal machine_id As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_get_run_time_historical_shiftsOperationCompleted Is Nothing) Then
                Me.fensavo_get_run_time_historical_shiftsOperationCompleted = AddressOf Me.Onfensavo_get_run_time_historical_shiftsOperationCompleted
            End If
            ' The DataSet result reaches fensavo_get_run_time_historical_shiftsCompleted through
            ' the Results array, not as a return value.
            Me.InvokeAsync("fensavo_get_run_time_historical_shifts", New Object() {company_id, company_key, shifts_back, machine_id}, Me.fensavo_get_run_time_historical_shiftsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_run_time_historical_shiftsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned DataSet is discarded.
            If (Not (Me.fensavo_get_run_time_historical_shiftsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_run_time_historical_shiftsCompleted(Me, New fensavo_get_run_time_historical_shiftsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and a DataSet, with no company_key argument, unlike every other
        ''' operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/synch_object_status_mobile", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function synch_object_status_mobile(ByVal company_id As String, ByVal ds As System.Data.DataSet) As Boolean
            ' The DataSet is serialized into the request with its schema and rows, so the request
            ' grows with the number of rows passed.
            Dim results() As Object = Me.Invoke("synch_object_status_mobile", New Object() {company_id, ds})
            ' A Nothing reply converts to False, the same value as an explicit negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginsynch_object_status_mobile(ByVal company_id As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element argument array, in the same order as the blocking call.
            Return Me.BeginInvoke("synch_object_status_mobile", New Object() {company_id, ds}, callback, asyncState)
        End Function
        
        Public Function Endsynch_object_status_mobile(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any error from the sync request before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub synch_object_status_mobileAsync(ByVal company_id As String, ByVal ds As System.Data.DataSet)
            ' Passes Nothing as userState to the overload that takes one.
            Me.synch_object_status_mobileAsync(company_id, ds, Nothing)
        End Sub
        
        Public Overloads Sub synch_object_status_mobileAsync(ByVal company_id As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.synch_object_status_mobileOperationCompleted Is Nothing) Then
                Me.synch_object_status_mobileOperationCompleted = AddressOf Me.Onsynch_object_status_mobileOperationCompleted
            End If
            ' The DataSet is read for serialization when the request is sent, so changing it
            ' before completion can affect what reaches the server.
            Me.InvokeAsync("synch_object_status_mobile", New Object() {company_id, ds}, Me.synch_object_status_mobileOperationCompleted, userState)
        End Sub
        
        Private Sub Onsynch_object_status_mobileOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Boolean result and any error are discarded.
            If (Not (Me.synch_object_status_mobileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent synch_object_status_mobileCompleted(Me, New synch_object_status_mobileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding that identifies a schedule record by record_no and sets its
        ''' run_succeeded flag. The reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_run_succeeded", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_run_succeeded(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal run_succeeded As Boolean) As System.Data.DataSet
            ' record_no and run_succeeded are boxed into the Object array. The Boolean goes over
            ' the wire as the text true or false.
            Dim results() As Object = Me.Invoke("fensavo_update_run_succeeded", New Object() {company_id, company_key, record_no, run_succeeded})
            ' Returns the DataSet rebuilt from the reply, or Nothing if the reply element is
            ' empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_run_succeeded(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal run_succeeded As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four arguments in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_update_run_succeeded", New Object() {company_id, company_key, record_no, run_succeeded}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_run_succeeded(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error before returning the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_run_succeededAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal run_succeeded As Boolean)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_update_run_succeededAsync(company_id, company_key, record_no, run_succeeded, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_run_succeededAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal run_succeeded As Boolean, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_update_run_succeededOperationCompleted Is Nothing) Then
                Me.fensavo_update_run_succeededOperationCompleted = AddressOf Me.Onfensavo_update_run_succeededOperationCompleted
            End If
            ' The update is sent at once. The reply DataSet arrives through
            ' fensavo_update_run_succeededCompleted.
            Me.InvokeAsync("fensavo_update_run_succeeded", New Object() {company_id, company_key, record_no, run_succeeded}, Me.fensavo_update_run_succeededOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_run_succeededOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply DataSet is discarded.
            If (Not (Me.fensavo_update_run_succeededCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_run_succeededCompleted(Me, New fensavo_update_run_succeededCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This variant takes most_recently_generated as a DateTime. The 20_0_23 variant below
        ''' sends the same field as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_most_recently_generated_3_0_R", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_most_recently_generated_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As System.DateTime) As System.Data.DataSet
            ' XmlSerializer writes the DateTime in xsd:dateTime form. The value's Kind decides the
            ' zone marker: Utc values carry Z, Local values carry an offset, and Unspecified
            ' values carry none.
            Dim results() As Object = Me.Invoke("fensavo_update_most_recently_generated_3_0_R", New Object() {company_id, company_key, record_no, most_recently_generated})
            ' Returns the DataSet from the reply, or Nothing if the reply element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_most_recently_generated_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As System.DateTime, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same arguments and DateTime serialization as the blocking form.
            Return Me.BeginInvoke("fensavo_update_most_recently_generated_3_0_R", New Object() {company_id, company_key, record_no, most_recently_generated}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_most_recently_generated_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error before returning the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_most_recently_generated_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As System.DateTime)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_update_most_recently_generated_3_0_RAsync(company_id, company_key, record_no, most_recently_generated, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_most_recently_generated_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As System.DateTime, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_update_most_recently_generated_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_update_most_recently_generated_3_0_ROperationCompleted = AddressOf Me.Onfensavo_update_most_recently_generated_3_0_ROperationCompleted
            End If
            ' The DateTime is boxed into the argument array here. Its value is fixed when this
            ' line runs, whenever the request is actually sent.
            Me.InvokeAsync("fensavo_update_most_recently_generated_3_0_R", New Object() {company_id, company_key, record_no, most_recently_generated}, Me.fensavo_update_most_recently_generated_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_most_recently_generated_3_0_ROperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply DataSet is discarded.
            If (Not (Me.fensavo_update_most_recently_generated_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_most_recently_generated_3_0_RCompleted(Me, New fensavo_update_most_recently_generated_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two source lines only for length. The concatenated value
        ''' must still equal the server's action, ending in
        ''' fensavo_update_most_recently_generated_20_0_23. A stray space or a changed fragment in
        ''' either part would make every call to this method fail to dispatch on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_most_recently_generated_20_0_2" & _ 
            "3", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_most_recently_generated_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As String) As System.Data.DataSet
            ' Because most_recently_generated is a String, it is sent unchanged as element text.
            ' Its date format is whatever the caller builds, and this side does not check it.
            Dim results() As Object = Me.Invoke("fensavo_update_most_recently_generated_20_0_23", New Object() {company_id, company_key, record_no, most_recently_generated})
            ' Returns the DataSet from the reply, or Nothing if the reply element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_most_recently_generated_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same String argument as the blocking form; no date conversion happens on this side.
            Return Me.BeginInvoke("fensavo_update_most_recently_generated_20_0_23", New Object() {company_id, company_key, record_no, most_recently_generated}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_most_recently_generated_20_0_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error, including a server rejection of an
            ' unparseable date string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_most_recently_generated_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As String)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_update_most_recently_generated_20_0_23Async(company_id, company_key, record_no, most_recently_generated, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_most_recently_generated_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal most_recently_generated As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_update_most_recently_generated_20_0_23OperationCompleted Is Nothing) Then
                Me.fensavo_update_most_recently_generated_20_0_23OperationCompleted = AddressOf Me.Onfensavo_update_most_recently_generated_20_0_23OperationCompleted
            End If
            ' The name string must match the function name exactly, as in the blocking call, or
            ' InvokeAsync cannot find the method's metadata.
            Me.InvokeAsync("fensavo_update_most_recently_generated_20_0_23", New Object() {company_id, company_key, record_no, most_recently_generated}, Me.fensavo_update_most_recently_generated_20_0_23OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_most_recently_generated_20_0_23OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply DataSet is discarded.
            If (Not (Me.fensavo_update_most_recently_generated_20_0_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_most_recently_generated_20_0_23Completed(Me, New fensavo_update_most_recently_generated_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DateTime variant for setting a schedule record's next run time. The _20_0_23 method
        ''' below takes the same field as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_next_report_run", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_next_report_run(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As System.DateTime) As System.Data.DataSet
            ' next_report_run is written in xsd:dateTime form, and its Kind decides whether a zone
            ' marker is sent.
            Dim results() As Object = Me.Invoke("fensavo_update_next_report_run", New Object() {company_id, company_key, record_no, next_report_run})
            ' Returns the DataSet from the reply, or Nothing if the reply element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_next_report_run(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As System.DateTime, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same arguments and serialization as the blocking form.
            Return Me.BeginInvoke("fensavo_update_next_report_run", New Object() {company_id, company_key, record_no, next_report_run}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_next_report_run(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error before returning the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_next_report_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As System.DateTime)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_update_next_report_runAsync(company_id, company_key, record_no, next_report_run, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_next_report_runAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As System.DateTime, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_update_next_report_runOperationCompleted Is Nothing) Then
                Me.fensavo_update_next_report_runOperationCompleted = AddressOf Me.Onfensavo_update_next_report_runOperationCompleted
            End If
            ' The reply DataSet is delivered through fensavo_update_next_report_runCompleted.
            Me.InvokeAsync("fensavo_update_next_report_run", New Object() {company_id, company_key, record_no, next_report_run}, Me.fensavo_update_next_report_runOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_next_report_runOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply DataSet is discarded.
            If (Not (Me.fensavo_update_next_report_runCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_next_report_runCompleted(Me, New fensavo_update_next_report_runCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String variant of the next-run update, so the caller controls the date text sent to the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_next_report_run_20_0_23", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_next_report_run_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As String) As System.Data.DataSet
            ' next_report_run goes out unchanged as element text; it is neither parsed nor
            ' reformatted on this side.
            Dim results() As Object = Me.Invoke("fensavo_update_next_report_run_20_0_23", New Object() {company_id, company_key, record_no, next_report_run})
            ' Returns the DataSet from the reply, or Nothing if the reply element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_next_report_run_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four arguments in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_update_next_report_run_20_0_23", New Object() {company_id, company_key, record_no, next_report_run}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_next_report_run_20_0_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error before returning the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_next_report_run_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As String)
            ' Passes Nothing as userState to the overload that takes one.
            Me.fensavo_update_next_report_run_20_0_23Async(company_id, company_key, record_no, next_report_run, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_next_report_run_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal next_report_run As String, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use only.
            If (Me.fensavo_update_next_report_run_20_0_23OperationCompleted Is Nothing) Then
                Me.fensavo_update_next_report_run_20_0_23OperationCompleted = AddressOf Me.Onfensavo_update_next_report_run_20_0_23OperationCompleted
            End If
            ' The reply arrives through fensavo_update_next_report_run_20_0_23Completed on the
            ' captured context.
            Me.InvokeAsync("fensavo_update_next_report_run_20_0_23", New Object() {company_id, company_key, record_no, next_report_run}, Me.fensavo_update_next_report_run_20_0_23OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_next_report_run_20_0_23OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply DataSet is discarded.
            If (Not (Me.fensavo_update_next_report_run_20_0_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_next_report_run_20_0_23Completed(Me, New fensavo_update_next_report_run_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding that saves a named report setting together with its schedule and
        ''' email address. All nine arguments are strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_report_settings_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String) As System.Data.DataSet
            ' All nine arguments share the String type, so swapping two of them, such as
            ' setting_name and report_name, still compiles and is sent; only the server would
            ' notice. xml_data travels as escaped element text, so any markup inside it is escaped
            ' by the serializer rather than nested.
            Dim results() As Object = Me.Invoke("fensavo_save_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address})
            ' Returns the DataSet from the reply, or Nothing if the reply element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_save_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Nine-element argument array, in exactly the blocking call's order.
            Return Me.BeginInvoke("fensavo_save_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_save_report_settings_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any error before returning the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one, so overlapping saves cannot
        ''' be told apart by their state.
        ''' </summary>
        Public Overloads Sub fensavo_save_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String)
            Me.fensavo_save_report_settings_dataAsync(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, Nothing)
        End Sub
        
    End Class
    
End Namespace
