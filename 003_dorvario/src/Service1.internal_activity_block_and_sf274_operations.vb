' Gives the program ten operations of a remote SOAP web service, each reached through the
' SoapHttpClientProtocol base class in three styles: a blocking call over Invoke, a Begin/End pair
' over BeginInvoke and EndInvoke, and event-based Async overloads over InvokeAsync. Every style
' packs the arguments into an Object array in declared parameter order and reads the typed return
' value from element 0 of the result array. The Async style creates one completion delegate per
' operation on first use, keeps it in a field of the instance for later calls, and has a private
' handler turn the base class's completion data into that operation's typed Completed event.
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
        ''' The attribute controls how the base class builds the request. The first string is sent
        ''' as the SOAPAction header, and both wrapper elements use the given namespace. Literal use
        ''' means the body follows the schema without SOAP encoding. Wrapped style puts all
        ''' parameters inside one element named after the operation. In this style the parameter
        ''' names become the XML element names, so renaming company_id, company_key or machine_id
        ''' changes what the server receives even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_internal_activity_block_first_piece", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_internal_activity_block_first_piece(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It finds this method's
            ' attribute through the name string, so that string must equal the method name
            ' exactly. The arguments are matched by position to the declared parameters, so the
            ' array order must follow the signature. A SOAP fault from the server surfaces here as
            ' a SoapException, and transport failures surface as a WebException, so callers handle
            ' failures with Try rather than by checking the return value.
            Dim results() As Object = Me.Invoke("fensavo_internal_activity_block_first_piece", New Object() {company_id, company_key, machine_id})
            ' Element 0 of the result array holds the deserialized return value; this operation
            ' has no ByRef parameters, so nothing else follows it. With Option Strict Off the
            ' CType is a runtime conversion. If results(0) is Nothing, the cast returns Nothing
            ' rather than an empty DataSet, so callers should test for Nothing before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. If a callback is given, it
        ''' runs when the response arrives, possibly on a thread other than the caller's. asyncState
        ''' comes back through the returned IAsyncResult's AsyncState property.
        ''' </summary>
        Public Function Beginfensavo_internal_activity_block_first_piece(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pass the IAsyncResult returned here to the matching End method below, because that
            ' is where the result and any exception are collected.
            Return Me.BeginInvoke("fensavo_internal_activity_block_first_piece", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only the IAsyncResult produced by the matching Begin method of this operation,
        ''' because the cast below assumes this operation's return type.
        ''' </summary>
        Public Function Endfensavo_internal_activity_block_first_piece(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running. It then returns the result array or
            ' rethrows the failure that happened during the call, so exceptions from the Begin
            ' path appear here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a Completed handler cannot tell apart completions from
        ''' several concurrent calls made through this overload.
        ''' </summary>
        Public Overloads Sub fensavo_internal_activity_block_first_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_internal_activity_block_first_pieceAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The call returns immediately, and the outcome arrives later through the Completed event
        ''' instead of a return value. userState travels unchanged to the event arguments, where a
        ''' handler can use it to match each completion to the call that started it.
        ''' </summary>
        Public Overloads Sub fensavo_internal_activity_block_first_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created only on first use and then kept in the field. Later calls
            ' reuse that one delegate instead of allocating one per request.
            If (Me.fensavo_internal_activity_block_first_pieceOperationCompleted Is Nothing) Then
                Me.fensavo_internal_activity_block_first_pieceOperationCompleted = AddressOf Me.Onfensavo_internal_activity_block_first_pieceOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. When the proxy is used
            ' from a UI thread, the completion delegate, and with it the Completed event, is
            ' posted back to that thread. From a thread without a context, it runs on a worker
            ' thread.
            Me.InvokeAsync("fensavo_internal_activity_block_first_piece", New Object() {company_id, company_key, machine_id}, Me.fensavo_internal_activity_block_first_pieceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes its data as Object because the completion delegate is a SendOrPostCallback. The
        ''' cast below relies on InvokeAsync passing an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_internal_activity_block_first_pieceOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field of the Completed event, so no event arguments are
            ' built when there is no subscriber. In that case the result and any Error are
            ' discarded without notice, so a handler must be attached before the request completes
            ' if failures matter.
            If (Not (Me.fensavo_internal_activity_block_first_pieceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed in the constructor's
                ' positional order. Error holds the exception when the request failed, and
                ' Cancelled is True when the call was cancelled.
                RaiseEvent fensavo_internal_activity_block_first_pieceCompleted(Me, New fensavo_internal_activity_block_first_pieceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same attribute shape and parameter list as the first-piece operation. Only the
        ''' SOAPAction and the operation name differ, and both must stay in step with the method
        ''' name and the Invoke string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_internal_activity_block_pallet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_internal_activity_block_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' All three arguments are Strings. If a call site swaps two of them, the code still
            ' compiles and the request is still sent, but the server receives the values under the
            ' wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_internal_activity_block_pallet_flag", New Object() {company_id, company_key, machine_id})
            ' Like the other DataSet results, this cast yields Nothing when results(0) is Nothing,
            ' so callers need the same Nothing check.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_internal_activity_block_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string here must match the one used by Invoke and InvokeAsync,
            ' because all three paths look up the same attributed method through it.
            Return Me.BeginInvoke("fensavo_internal_activity_block_pallet_flag", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_internal_activity_block_pallet_flag(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures from a request started by the Begin method are rethrown here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_internal_activity_block_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_internal_activity_block_pallet_flagAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the base-class request machinery with every other Async operation, but uses its
        ''' own completion field and event. Completions therefore reach only the handlers of this
        ''' operation.
        ''' </summary>
        Public Overloads Sub fensavo_internal_activity_block_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_internal_activity_block_pallet_flagOperationCompleted Is Nothing) Then
                Me.fensavo_internal_activity_block_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_internal_activity_block_pallet_flagOperationCompleted
            End If
            ' The base class tracks each pending call under its userState. Calling CancelAsync
            ' with that same userState cancels the call, and the Completed event then reports
            ' Cancelled.
            Me.InvokeAsync("fensavo_internal_activity_block_pallet_flag", New Object() {company_id, company_key, machine_id}, Me.fensavo_internal_activity_block_pallet_flagOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_internal_activity_block_pallet_flagOperationCompleted(ByVal arg As Object)
            ' With no subscriber to the pallet-flag Completed event, the outcome of the request is
            ' dropped here.
            If (Not (Me.fensavo_internal_activity_block_pallet_flagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_internal_activity_block_pallet_flagCompleted(Me, New fensavo_internal_activity_block_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split over two lines and joined with &amp;. Visual Basic joins
        ''' it at compile time, and the result is sent verbatim as the header. After any edit, the
        ''' joined text must still end in the full operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_adjusted_date_buffered_and_unbuffered_" &  _
            "test", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_adjusted_date_buffered_and_unbuffered_test(ByVal company_id As String, ByVal company_key As String) As String
            ' This operation takes only company_id and company_key, so the array has two elements.
            ' The wrapped request element carries exactly those two children.
            Dim results() As Object = Me.Invoke("fensavo_get_adjusted_date_buffered_and_unbuffered_test", New Object() {company_id, company_key})
            ' A String result stays Nothing when results(0) is Nothing. That is different from an
            ' empty string, so callers that treat both as "no value" should use
            ' String.IsNullOrEmpty.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_adjusted_date_buffered_and_unbuffered_test(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin overload takes two data parameters before callback and asyncState; the
            ' last two are not part of the request body.
            Return Me.BeginInvoke("fensavo_get_adjusted_date_buffered_and_unbuffered_test", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_adjusted_date_buffered_and_unbuffered_test(ByVal asyncResult As System.IAsyncResult) As String
            ' Like the blocking path, returns Nothing rather than an empty string when the
            ' response carries no value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_adjusted_date_buffered_and_unbuffered_testAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_adjusted_date_buffered_and_unbuffered_testAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Async overloads for this operation have no machine_id. The argument array must match
        ''' the two-parameter signature, or Invoke-time serialization will not line up with the
        ''' attributed method.
        ''' </summary>
        Public Overloads Sub fensavo_get_adjusted_date_buffered_and_unbuffered_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted Is Nothing) Then
                Me.fensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted = AddressOf Me.Onfensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_adjusted_date_buffered_and_unbuffered_test", New Object() {company_id, company_key}, Me.fensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_adjusted_date_buffered_and_unbuffered_testCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_adjusted_date_buffered_and_unbuffered_testCompleted(Me, New fensavo_get_adjusted_date_buffered_and_unbuffered_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsPlanned_orders is written into the request body by the DataSet's own XML
        ''' serialization, including its schema. A large DataSet therefore makes a large request,
        ''' and the blocking call waits for both the upload and the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_work_orders_on_company", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_planned_work_orders_on_company(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_orders As System.Data.DataSet) As System.Data.DataSet
            ' The returned DataSet is a new object built from the response XML, not the
            ' dsPlanned_orders instance passed in. Any changes the server reports appear only in
            ' the returned set.
            Dim results() As Object = Me.Invoke("fensavo_update_planned_work_orders_on_company", New Object() {company_id, company_key, dsPlanned_orders})
            ' Nothing comes back here when results(0) is Nothing, so an absent reply cannot be
            ' mistaken for an updated copy of the input.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_planned_work_orders_on_company(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The DataSet goes into the argument array in the same position as in the blocking
            ' call, so all three paths produce identical request bodies.
            Return Me.BeginInvoke("fensavo_update_planned_work_orders_on_company", New Object() {company_id, company_key, dsPlanned_orders}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_planned_work_orders_on_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_planned_work_orders_on_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_orders As System.Data.DataSet)
            Me.fensavo_update_planned_work_orders_on_companyAsync(company_id, company_key, dsPlanned_orders, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_planned_work_orders_on_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_planned_work_orders_on_companyOperationCompleted Is Nothing) Then
                Me.fensavo_update_planned_work_orders_on_companyOperationCompleted = AddressOf Me.Onfensavo_update_planned_work_orders_on_companyOperationCompleted
            End If
            ' The same DataSet reference is placed in the array and serialized by the base class
            ' while the request runs. The caller gets the outcome only through the Completed
            ' event.
            Me.InvokeAsync("fensavo_update_planned_work_orders_on_company", New Object() {company_id, company_key, dsPlanned_orders}, Me.fensavo_update_planned_work_orders_on_companyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_planned_work_orders_on_companyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_planned_work_orders_on_companyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_planned_work_orders_on_companyCompleted(Me, New fensavo_update_planned_work_orders_on_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, the reply is a Boolean. The wrapper element still carries
        ''' it as a single return element, which becomes element 0 of the result array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_un_check_internal_activity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_un_check_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_un_check_internal_activity", New Object() {company_id, company_key, machine_id})
            ' If results(0) is Nothing, CType yields False instead of throwing, so a False result
            ' alone does not prove the server answered False. Real failures still arrive as
            ' exceptions.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_un_check_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_un_check_internal_activity", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_un_check_internal_activity(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking path, so a missing value again reads as
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_un_check_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_un_check_internal_activityAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_un_check_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion field is separate from those of the other operations. Calls to
            ' different operations on one instance therefore never share a delegate or an event.
            If (Me.fensavo_un_check_internal_activityOperationCompleted Is Nothing) Then
                Me.fensavo_un_check_internal_activityOperationCompleted = AddressOf Me.Onfensavo_un_check_internal_activityOperationCompleted
            End If
            Me.InvokeAsync("fensavo_un_check_internal_activity", New Object() {company_id, company_key, machine_id}, Me.fensavo_un_check_internal_activityOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_un_check_internal_activityOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_un_check_internal_activityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_un_check_internal_activityCompleted(Me, New fensavo_un_check_internal_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company credentials, with no machine_id, and returns a DataSet. The
        ''' SOAPAction and the operation name must stay identical apart from the namespace prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF274_check_tools_in_planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF274_check_tools_in_planning(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array must keep company_id before company_key. Both are Strings, so
            ' swapping them would not be caught at compile time.
            Dim results() As Object = Me.Invoke("fensavo_SF274_check_tools_in_planning", New Object() {company_id, company_key})
            ' Callers receive Nothing rather than an empty DataSet when results(0) is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_SF274_check_tools_in_planning(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF274_check_tools_in_planning", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF274_check_tools_in_planning(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_SF274_check_tools_in_planningAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_SF274_check_tools_in_planningAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF274_check_tools_in_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_SF274_check_tools_in_planningOperationCompleted Is Nothing) Then
                Me.fensavo_SF274_check_tools_in_planningOperationCompleted = AddressOf Me.Onfensavo_SF274_check_tools_in_planningOperationCompleted
            End If
            ' As with the other Async calls, a failure here is reported only through Error on the
            ' Completed event. InvokeAsync itself returns before the request is sent.
            Me.InvokeAsync("fensavo_SF274_check_tools_in_planning", New Object() {company_id, company_key}, Me.fensavo_SF274_check_tools_in_planningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF274_check_tools_in_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF274_check_tools_in_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF274_check_tools_in_planningCompleted(Me, New fensavo_SF274_check_tools_in_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same three-String shape as the first-piece and pallet-flag operations, with a
        ''' DataSet returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_man_at_machine_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_man_at_machine_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id is the third array element, matching the third declared parameter and the
            ' third child of the wrapped request element.
            Dim results() As Object = Me.Invoke("fensavo_get_man_at_machine_qty", New Object() {company_id, company_key, machine_id})
            ' A Nothing result reaches callers unchanged, so code reading tables from it must
            ' check first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_man_at_machine_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_man_at_machine_qty", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_man_at_machine_qty(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_man_at_machine_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_man_at_machine_qtyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_man_at_machine_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_man_at_machine_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_man_at_machine_qtyOperationCompleted = AddressOf Me.Onfensavo_get_man_at_machine_qtyOperationCompleted
            End If
            ' If the same instance starts several of these calls, each completion raises the
            ' Completed event separately, and userState is the only value that tells them apart.
            Me.InvokeAsync("fensavo_get_man_at_machine_qty", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_man_at_machine_qtyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_man_at_machine_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_man_at_machine_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_man_at_machine_qtyCompleted(Me, New fensavo_get_man_at_machine_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters, the last an Integer. The reply is a String, so callers interpret the
        ''' outcome from the text returned rather than from a Boolean or a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_sign_in_employee_at_machine_20_0_13", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_sign_in_employee_at_machine_20_0_13(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal man_qty As Integer) As String
            ' man_qty is boxed into the Object array and written as an XML integer. Unlike the
            ' String parameters, it can never be sent as Nothing. employee_id must stay before
            ' machine_id, because both are Strings and a swap would compile silently.
            Dim results() As Object = Me.Invoke("fensavo_sign_in_employee_at_machine_20_0_13", New Object() {company_id, company_key, employee_id, machine_id, man_qty})
            ' Returns Nothing when results(0) is Nothing, which callers must distinguish from any
            ' text the server sends.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_sign_in_employee_at_machine_20_0_13(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal man_qty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin overload has seven parameters: the five request values, then callback and
            ' asyncState. Only the first five are serialized.
            Return Me.BeginInvoke("fensavo_sign_in_employee_at_machine_20_0_13", New Object() {company_id, company_key, employee_id, machine_id, man_qty}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_sign_in_employee_at_machine_20_0_13(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_sign_in_employee_at_machine_20_0_13Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal man_qty As Integer)
            Me.fensavo_sign_in_employee_at_machine_20_0_13Async(company_id, company_key, employee_id, machine_id, man_qty, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_sign_in_employee_at_machine_20_0_13Async(ByVal company_id As String, ByVal company_key As String, ByVal employee_id As String, ByVal machine_id As String, ByVal man_qty As Integer, ByVal userState As Object)
            If (Me.fensavo_sign_in_employee_at_machine_20_0_13OperationCompleted Is Nothing) Then
                Me.fensavo_sign_in_employee_at_machine_20_0_13OperationCompleted = AddressOf Me.Onfensavo_sign_in_employee_at_machine_20_0_13OperationCompleted
            End If
            ' The Integer is boxed here as well, so the Async path sends the same five-element
            ' body as the blocking and Begin paths.
            Me.InvokeAsync("fensavo_sign_in_employee_at_machine_20_0_13", New Object() {company_id, company_key, employee_id, machine_id, man_qty}, Me.fensavo_sign_in_employee_at_machine_20_0_13OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_sign_in_employee_at_machine_20_0_13OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_sign_in_employee_at_machine_20_0_13CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed Completed event for sign-in is raised only when a handler is attached.
                RaiseEvent fensavo_sign_in_employee_at_machine_20_0_13Completed(Me, New fensavo_sign_in_employee_at_machine_20_0_13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsRecord_no is serialized into the request like any DataSet argument. The reply is a
        ''' separate DataSet deserialized from the response, not the same object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unsent_sf90_pallets", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unsent_sf90_pallets(ByVal company_id As String, ByVal company_key As String, ByVal dsRecord_no As System.Data.DataSet) As System.Data.DataSet
            ' The argument order company_id, company_key, dsRecord_no must match the signature.
            ' Only the DataSet differs in type, so misplacing it would fail to compile only under
            ' Option Strict On.
            Dim results() As Object = Me.Invoke("fensavo_get_unsent_sf90_pallets", New Object() {company_id, company_key, dsRecord_no})
            ' As with the other DataSet results, Nothing is returned when results(0) is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_unsent_sf90_pallets(ByVal company_id As String, ByVal company_key As String, ByVal dsRecord_no As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_unsent_sf90_pallets", New Object() {company_id, company_key, dsRecord_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_unsent_sf90_pallets(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_unsent_sf90_palletsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsRecord_no As System.Data.DataSet)
            Me.fensavo_get_unsent_sf90_palletsAsync(company_id, company_key, dsRecord_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_unsent_sf90_palletsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsRecord_no As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_get_unsent_sf90_palletsOperationCompleted Is Nothing) Then
                Me.fensavo_get_unsent_sf90_palletsOperationCompleted = AddressOf Me.Onfensavo_get_unsent_sf90_palletsOperationCompleted
            End If
            ' The DataSet reference placed in the array is the one serialized when the request is
            ' sent. The outcome comes back only through the Completed event.
            Me.InvokeAsync("fensavo_get_unsent_sf90_pallets", New Object() {company_id, company_key, dsRecord_no}, Me.fensavo_get_unsent_sf90_palletsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_unsent_sf90_palletsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_unsent_sf90_palletsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_unsent_sf90_palletsCompleted(Me, New fensavo_get_unsent_sf90_palletsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is again split with &amp; across two lines. The joined text must
        ''' still end with the full operation name used in the Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp_to_centr" &  _
            "al", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_transactions_order_erp_to_central(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal int_transfer_delay As Integer, ByVal int_transfer_delay_stoptime As Integer, ByVal interruption_code As String, ByVal compress_records As Boolean) As Boolean
            ' Seven positional arguments of mixed types. int_transfer_delay and
            ' int_transfer_delay_stoptime are both Integers, and machine_id and interruption_code
            ' are both Strings, so swapping either pair compiles and sends the wrong values under
            ' the wrong element names. compress_records is boxed and written as an XML Boolean.
            Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp_to_central", New Object() {company_id, company_key, machine_id, int_transfer_delay, int_transfer_delay_stoptime, interruption_code, compress_records})
            ' Returns False when results(0) is Nothing, the same as a False reply, so only an
            ' exception reliably signals a failed call.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_get_running_transactions_order_erp_to_central(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal int_transfer_delay As Integer, ByVal int_transfer_delay_stoptime As Integer, ByVal interruption_code As String, ByVal compress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin overload repeats the seven request values in the same order, followed by
            ' callback and asyncState, which are not serialized.
            Return Me.BeginInvoke("fensavo_get_running_transactions_order_erp_to_central", New Object() {company_id, company_key, machine_id, int_transfer_delay, int_transfer_delay_stoptime, interruption_code, compress_records}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_transactions_order_erp_to_central(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The EndInvoke result uses the same Nothing-to-False conversion as the blocking path.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_get_running_transactions_order_erp_to_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal int_transfer_delay As Integer, ByVal int_transfer_delay_stoptime As Integer, ByVal interruption_code As String, ByVal compress_records As Boolean)
            Me.fensavo_get_running_transactions_order_erp_to_centralAsync(company_id, company_key, machine_id, int_transfer_delay, int_transfer_delay_stoptime, interruption_code, compress_records, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_running_transactions_order_erp_to_centralAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal int_transfer_delay As Integer, ByVal int_transfer_delay_stoptime As Integer, ByVal interruption_code As String, ByVal compress_records As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_running_transactions_order_erp_to_centralOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_transactions_order_erp_to_centralOperationCompleted = AddressOf Me.Onfensavo_get_running_transactions_order_erp_to_centralOperationCompleted
            End If
            ' The Async path sends the same seven-element body. Its Boolean outcome and any Error
            ' reach callers only through the Completed event for this operation.
            Me.InvokeAsync("fensavo_get_running_transactions_order_erp_to_central", New Object() {company_id, company_key, machine_id, int_transfer_delay, int_transfer_delay_stoptime, interruption_code, compress_records}, Me.fensavo_get_running_transactions_order_erp_to_centralOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_transactions_order_erp_to_centralOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_transactions_order_erp_to_centralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every completion handler here, the raw Results array, Error, Cancelled and
                ' UserState are passed positionally to the operation's own event arguments type.
                RaiseEvent fensavo_get_running_transactions_order_erp_to_centralCompleted(Me, New fensavo_get_running_transactions_order_erp_to_centralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
