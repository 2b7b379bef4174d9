' Sends SOAP document/literal requests to remote operations and hands back their DataSet or
' Boolean results. Most operations come in four forms: a blocking call through Invoke, a Begin/End
' pair over IAsyncResult, and two event-based Async overloads, the shorter of which forwards
' Nothing as userState. Every form of an operation passes the same name string. The base class
' uses that name to find the attributed blocking method, whose parameter list and return type
' drive how the request is built and the reply is read. Each Async overload lazily stores a
' completion delegate that leads to a private handler raising the matching typed Completed event.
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
        ''' Receives the completion of an event-based call, posted through the synchronization
        ''' context captured when that call started, so for a UI caller it normally runs on the UI
        ''' thread. With no subscribers the outcome, including any error, is dropped without notice.
        ''' Otherwise Results, Error, Cancelled and UserState pass unchanged into the typed args.
        ''' </summary>
        Private Sub Onverify_SF326_stop_code_testOperationCompleted(ByVal arg As Object)
            ' verify_SF326_stop_code_testCompletedEvent is the backing field VB generates for the
            ' declared event, and it is Nothing while no handler is attached. Checking it first
            ' skips the cast and the allocation when nobody listens.
            If (Not (Me.verify_SF326_stop_code_testCompletedEvent) Is Nothing) Then
                ' The base class hands its completion callback an InvokeCompletedEventArgs, so
                ' this cast holds for calls it started. Passing any other object here would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so subscribers must check them
                ' before reading the result, because Results may then hold nothing usable.
                RaiseEvent verify_SF326_stop_code_testCompleted(Me, New verify_SF326_stop_code_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_import_json_files", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_import_json_files(ByVal company_id As String, ByVal company_key As String, ByVal file_status As String, ByVal file_content As String, ByVal strFrom_trans_time As String, ByVal strTo_trans_time As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives and writes the six strings
            ' as child elements named after the parameters, in array order. The two time bounds go
            ' out as plain text exactly as given, with no date parsing or formatting on this side.
            ' A SOAP fault throws SoapException and a transport failure throws WebException, so no
            ' value is returned on failure.
            Dim results() As Object = Me.Invoke("fensavo_get_object_import_json_files", New Object() {company_id, company_key, file_status, file_content, strFrom_trans_time, strTo_trans_time})
            ' results(0) is the return value. If the reply has no DataSet element it deserializes
            ' as Nothing, so callers should test for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_object_import_json_files(ByVal company_id As String, ByVal company_key As String, ByVal file_status As String, ByVal file_content As String, ByVal strFrom_trans_time As String, ByVal strTo_trans_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request and returns at once. The callback runs on a background
            ' thread, not in the caller's context, when the reply or a failure arrives, and
            ' failures are held until the matching End method is called.
            Return Me.BeginInvoke("fensavo_get_object_import_json_files", New Object() {company_id, company_key, file_status, file_content, strFrom_trans_time, strTo_trans_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_object_import_json_files(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks if the call is still running and rethrows any fault or transport
            ' error from the request. It must be given the IAsyncResult that the matching Begin
            ' call returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_object_import_json_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_status As String, ByVal file_content As String, ByVal strFrom_trans_time As String, ByVal strTo_trans_time As String)
            ' Passes Nothing as userState, so the Completed args carry no state that tells this
            ' call apart from others started the same way.
            Me.fensavo_get_object_import_json_filesAsync(company_id, company_key, file_status, file_content, strFrom_trans_time, strTo_trans_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_object_import_json_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_status As String, ByVal file_content As String, ByVal strFrom_trans_time As String, ByVal strTo_trans_time As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so every later call
            ' reuses it. It only leads to the private handler below, which raises the public
            ' event.
            If (Me.fensavo_get_object_import_json_filesOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_import_json_filesOperationCompleted = AddressOf Me.Onfensavo_get_object_import_json_filesOperationCompleted
            End If
            ' InvokeAsync returns at once and later posts the completion to the stored delegate
            ' through the synchronization context captured here. userState comes back unchanged in
            ' the Completed args and is what CancelAsync takes to cancel this call, so overlapping
            ' calls on one proxy should each get their own value.
            Me.InvokeAsync("fensavo_get_object_import_json_files", New Object() {company_id, company_key, file_status, file_content, strFrom_trans_time, strTo_trans_time}, Me.fensavo_get_object_import_json_filesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' On success Results(0) holds the DataSet or Nothing. Subscribers should read it only when
        ''' Error is Nothing and Cancelled is False.
        ''' </summary>
        Private Sub Onfensavo_get_object_import_json_filesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_import_json_filesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_import_json_filesCompleted(Me, New fensavo_get_object_import_json_filesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_retry_imported_json_file_transfer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_retry_imported_json_file_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' record_no is sent as xs:int. A False reply comes back as a normal result, not as an
            ' exception, so callers must check it; faults and transport errors throw from Invoke
            ' instead.
            Dim results() As Object = Me.Invoke("fensavo_retry_imported_json_file_transfer", New Object() {company_id, company_key, record_no})
            ' VB converts a Nothing reply value to False here, so a reply without a value reads
            ' the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_retry_imported_json_file_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The object array is matched to parameters by position, not by name, so reordering it
            ' would send values under the wrong element names.
            Return Me.BeginInvoke("fensavo_retry_imported_json_file_transfer", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_retry_imported_json_file_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' A fault returned for the request that the Begin call started surfaces here as an
            ' exception, not in the AsyncCallback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_imported_json_file_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with Nothing as userState. Use the other overload when more than one retry
            ' may be pending at once.
            Me.fensavo_retry_imported_json_file_transferAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_imported_json_file_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_retry_imported_json_file_transferOperationCompleted Is Nothing) Then
                Me.fensavo_retry_imported_json_file_transferOperationCompleted = AddressOf Me.Onfensavo_retry_imported_json_file_transferOperationCompleted
            End If
            ' The Completed args hold the Boolean in Results(0). A False there is a normal reply,
            ' distinct from the case where Error is set.
            Me.InvokeAsync("fensavo_retry_imported_json_file_transfer", New Object() {company_id, company_key, record_no}, Me.fensavo_retry_imported_json_file_transferOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_retry_imported_json_file_transferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_retry_imported_json_file_transferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_retry_imported_json_file_transferCompleted(Me, New fensavo_retry_imported_json_file_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_cancel_imported_json_file_transfer", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_cancel_imported_json_file_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Same shape as the retry call, with one Integer record_no in and a Boolean out. The
            ' two differ only in the operation name, which sets both the SOAP action and the
            ' request element.
            Dim results() As Object = Me.Invoke("fensavo_cancel_imported_json_file_transfer", New Object() {company_id, company_key, record_no})
            ' As with the other Boolean replies, a Nothing value converts to False, so an empty
            ' reply and a refusal look alike to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_cancel_imported_json_file_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A fault from the service is reported later through the matching End method, not from
            ' this call.
            Return Me.BeginInvoke("fensavo_cancel_imported_json_file_transfer", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_cancel_imported_json_file_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_cancel_imported_json_file_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with Nothing as userState, so this call shares the no-state case with any
            ' other cancel started the same way.
            Me.fensavo_cancel_imported_json_file_transferAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_cancel_imported_json_file_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_cancel_imported_json_file_transferOperationCompleted Is Nothing) Then
                Me.fensavo_cancel_imported_json_file_transferOperationCompleted = AddressOf Me.Onfensavo_cancel_imported_json_file_transferOperationCompleted
            End If
            ' Same event-based path as the retry call. The Completed handler below reads nothing
            ' itself and only forwards the base args.
            Me.InvokeAsync("fensavo_cancel_imported_json_file_transfer", New Object() {company_id, company_key, record_no}, Me.fensavo_cancel_imported_json_file_transferOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_cancel_imported_json_file_transferOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_cancel_imported_json_file_transferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_cancel_imported_json_file_transferCompleted(Me, New fensavo_cancel_imported_json_file_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_manual_delete_OPWO", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_manual_delete_OPWO(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String) As Boolean
            ' record_no is a String here, so it goes out as xs:string and no integer range check
            ' happens on this side, unlike the Integer record_no of the retry and cancel calls. A
            ' Nothing record_no is left out of the request rather than sent as an empty element.
            Dim results() As Object = Me.Invoke("fensavo_manual_delete_OPWO", New Object() {company_id, company_key, record_no})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_manual_delete_OPWO(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record_no string is placed in the object array now, so assigning a new value to
            ' the caller's variable later has no effect on this request.
            Return Me.BeginInvoke("fensavo_manual_delete_OPWO", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_manual_delete_OPWO(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The string record_no is not returned. Callers keep their own copy if the reply must
            ' be matched to a record.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_manual_delete_OPWOAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String)
            Me.fensavo_manual_delete_OPWOAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_manual_delete_OPWOAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other Async overloads; here the field is set to this
            ' operation's own handler.
            If (Me.fensavo_manual_delete_OPWOOperationCompleted Is Nothing) Then
                Me.fensavo_manual_delete_OPWOOperationCompleted = AddressOf Me.Onfensavo_manual_delete_OPWOOperationCompleted
            End If
            Me.InvokeAsync("fensavo_manual_delete_OPWO", New Object() {company_id, company_key, record_no}, Me.fensavo_manual_delete_OPWOOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_manual_delete_OPWOOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_manual_delete_OPWOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_manual_delete_OPWOCompleted(Me, New fensavo_manual_delete_OPWOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf90_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf90_row(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer) As System.Data.DataSet
            ' flag_id goes out as xs:int. The reply DataSet carries its own schema, so its tables
            ' and columns are whatever the service sent, not a layout fixed at compile time, and
            ' code that reads columns by name should allow for their absence.
            Dim results() As Object = Me.Invoke("fensavo_get_sf90_row", New Object() {company_id, company_key, flag_id})
            ' This operation has no ByRef parameters, so results holds just the return value at
            ' index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sf90_row(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same name and argument order as the blocking call, which the base class needs in
            ' order to find the serialization metadata for this operation.
            Return Me.BeginInvoke("fensavo_get_sf90_row", New Object() {company_id, company_key, flag_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sf90_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns Nothing, as the blocking call does, when the reply holds no DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf90_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer)
            Me.fensavo_get_sf90_rowAsync(company_id, company_key, flag_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf90_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal flag_id As Integer, ByVal userState As Object)
            ' Unlike the blocking call, this returns nothing. The DataSet arrives later through
            ' the matching Completed event.
            If (Me.fensavo_get_sf90_rowOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf90_rowOperationCompleted = AddressOf Me.Onfensavo_get_sf90_rowOperationCompleted
            End If
            ' The arguments and method name must stay the same as in the synchronous
            ' fensavo_get_sf90_row.
            Me.InvokeAsync("fensavo_get_sf90_row", New Object() {company_id, company_key, flag_id}, Me.fensavo_get_sf90_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The DataSet reaches subscribers through Results(0) of the typed args.
        ''' </summary>
        Private Sub Onfensavo_get_sf90_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf90_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sf90_rowCompleted(Me, New fensavo_get_sf90_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf90_box_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf90_box_row(ByVal company_id As String, ByVal company_key As String, ByVal serial_no As Integer) As System.Data.DataSet
            ' serial_no is sent as an xs:int. The result follows the same Nothing rule as
            ' fensavo_get_sf90_row.
            Dim results() As Object = Me.Invoke("fensavo_get_sf90_box_row", New Object() {company_id, company_key, serial_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sf90_box_row(ByVal company_id As String, ByVal company_key As String, ByVal serial_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' serial_no is boxed into the array as an Integer, which the attributed blocking
            ' method maps to xs:int.
            Return Me.BeginInvoke("fensavo_get_sf90_box_row", New Object() {company_id, company_key, serial_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sf90_box_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf90_box_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal serial_no As Integer)
            ' Nothing as userState. If box rows for several serial_no values are fetched at once,
            ' pass a distinct state through the other overload so handlers can tell the replies
            ' apart.
            Me.fensavo_get_sf90_box_rowAsync(company_id, company_key, serial_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sf90_box_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal serial_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_sf90_box_rowOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf90_box_rowOperationCompleted = AddressOf Me.Onfensavo_get_sf90_box_rowOperationCompleted
            End If
            ' The arguments and method name must stay the same as in the synchronous
            ' fensavo_get_sf90_box_row.
            Me.InvokeAsync("fensavo_get_sf90_box_row", New Object() {company_id, company_key, serial_no}, Me.fensavo_get_sf90_box_rowOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sf90_box_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf90_box_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args are built even when Error is set, so handlers see failures through
                ' the same event as replies.
                RaiseEvent fensavo_get_sf90_box_rowCompleted(Me, New fensavo_get_sf90_box_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sf90_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sf90_row(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
            ' ds is written with its schema as a diffgram, so each row's RowState and original
            ' values travel with it. Rows already passed through AcceptChanges go out as
            ' unchanged, and deleted rows appear only as originals in the before block. A Nothing
            ' ds is left out of the request.
            Dim results() As Object = Me.Invoke("fensavo_update_sf90_row", New Object() {company_id, company_key, ds})
            ' The proxy never calls AcceptChanges, so ds keeps its pending changes after the call
            ' whatever the reply. Callers decide whether to accept them on True.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_sf90_row(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request body, ds included, is written only once the request stream is ready,
            ' which can be after this method returns.
            Return Me.BeginInvoke("fensavo_update_sf90_row", New Object() {company_id, company_key, ds}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_sf90_row(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sf90_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_update_sf90_rowAsync(company_id, company_key, ds, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sf90_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is made once here and then reused. It does not hold ds, which travels
            ' only through the object array below.
            If (Me.fensavo_update_sf90_rowOperationCompleted Is Nothing) Then
                Me.fensavo_update_sf90_rowOperationCompleted = AddressOf Me.Onfensavo_update_sf90_rowOperationCompleted
            End If
            ' The request, ds included, is serialized on a background thread after InvokeAsync
            ' returns. Edits to ds before the Completed event fires can change what is sent or
            ' make serialization fail.
            Me.InvokeAsync("fensavo_update_sf90_row", New Object() {company_id, company_key, ds}, Me.fensavo_update_sf90_rowOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_sf90_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sf90_rowCompletedEvent) Is Nothing) Then
                ' Results(0) holds the Boolean. ds is not part of the args, so handlers that need
                ' the submitted DataSet should carry it in userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_sf90_rowCompleted(Me, New fensavo_update_sf90_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sf90_box_rows", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sf90_box_rows(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As Boolean
            ' The same diffgram rule as fensavo_update_sf90_row applies. The service sees the row
            ' states as they stand when this call is made, not when the rows were loaded.
            Dim results() As Object = Me.Invoke("fensavo_update_sf90_box_rows", New Object() {company_id, company_key, ds})
            ' Same Nothing-to-False conversion as the other Boolean replies, and pending changes
            ' stay in ds either way.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_sf90_box_rows(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sf90_box_rows", New Object() {company_id, company_key, ds}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_sf90_box_rows(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Faults for this request are rethrown here, not in the AsyncCallback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sf90_box_rowsAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_update_sf90_box_rowsAsync(company_id, company_key, ds, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sf90_box_rowsAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_sf90_box_rowsOperationCompleted Is Nothing) Then
                Me.fensavo_update_sf90_box_rowsOperationCompleted = AddressOf Me.Onfensavo_update_sf90_box_rowsOperationCompleted
            End If
            ' The same timing rule as fensavo_update_sf90_rowAsync applies. Leave ds unchanged
            ' until the Completed event fires.
            Me.InvokeAsync("fensavo_update_sf90_box_rows", New Object() {company_id, company_key, ds}, Me.fensavo_update_sf90_box_rowsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_sf90_box_rowsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sf90_box_rowsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_sf90_box_rowsCompleted(Me, New fensavo_update_sf90_box_rowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/erp_connect_delete_cancelled_planned_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function erp_connect_delete_cancelled_planned_orders(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Only company_id and company_key are sent. No argument narrows the operation, so
            ' which rows it touches is decided entirely by the service.
            Dim results() As Object = Me.Invoke("erp_connect_delete_cancelled_planned_orders", New Object() {company_id, company_key})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginerp_connect_delete_cancelled_planned_orders(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With only two arguments the array is short, but its order still has to match the
            ' attributed method's parameters.
            Return Me.BeginInvoke("erp_connect_delete_cancelled_planned_orders", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Enderp_connect_delete_cancelled_planned_orders(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any fault from the request; a True or False reply is returned as is.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub erp_connect_delete_cancelled_planned_ordersAsync(ByVal company_id As String, ByVal company_key As String)
            Me.erp_connect_delete_cancelled_planned_ordersAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub erp_connect_delete_cancelled_planned_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.erp_connect_delete_cancelled_planned_ordersOperationCompleted Is Nothing) Then
                Me.erp_connect_delete_cancelled_planned_ordersOperationCompleted = AddressOf Me.Onerp_connect_delete_cancelled_planned_ordersOperationCompleted
            End If
            Me.InvokeAsync("erp_connect_delete_cancelled_planned_orders", New Object() {company_id, company_key}, Me.erp_connect_delete_cancelled_planned_ordersOperationCompleted, userState)
        End Sub
        
        Private Sub Onerp_connect_delete_cancelled_planned_ordersOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the call has already completed, but its reply and any
            ' error are discarded here.
            If (Not (Me.erp_connect_delete_cancelled_planned_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent erp_connect_delete_cancelled_planned_ordersCompleted(Me, New erp_connect_delete_cancelled_planned_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_apply_calendar_adjustments", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_apply_calendar_adjustments(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal start_time As String, ByVal end_time As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_calendar As String, ByVal to_calendar As String, ByVal user As String, ByVal object_type_argument As String) As Boolean
            ' Eleven strings go out in this exact order, and the array must line up with the
            ' parameter list or values land under the wrong element names. Times, machines and
            ' calendars are plain text with no parsing here, and Nothing arguments are left out of
            ' the request rather than sent as empty elements.
            Dim results() As Object = Me.Invoke("fensavo_apply_calendar_adjustments", New Object() {company_id, company_key, object_type, start_time, end_time, from_machine, to_machine, from_calendar, to_calendar, user, object_type_argument})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_apply_calendar_adjustments(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal start_time As String, ByVal end_time As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_calendar As String, ByVal to_calendar As String, ByVal user As String, ByVal object_type_argument As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState follow the eleven operation arguments and are not sent; only
            ' the array reaches the service.
            Return Me.BeginInvoke("fensavo_apply_calendar_adjustments", New Object() {company_id, company_key, object_type, start_time, end_time, from_machine, to_machine, from_calendar, to_calendar, user, object_type_argument}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_apply_calendar_adjustments(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke must get the IAsyncResult returned by the matching Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_apply_calendar_adjustmentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal start_time As String, ByVal end_time As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_calendar As String, ByVal to_calendar As String, ByVal user As String, ByVal object_type_argument As String)
            ' Appends Nothing after object_type_argument as the twelfth argument, userState.
            Me.fensavo_apply_calendar_adjustmentsAsync(company_id, company_key, object_type, start_time, end_time, from_machine, to_machine, from_calendar, to_calendar, user, object_type_argument, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_apply_calendar_adjustmentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal start_time As String, ByVal end_time As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_calendar As String, ByVal to_calendar As String, ByVal user As String, ByVal object_type_argument As String, ByVal userState As Object)
            ' The twelve-parameter overload is the one that sets up the delegate. The shorter one
            ' only forwards here.
            If (Me.fensavo_apply_calendar_adjustmentsOperationCompleted Is Nothing) Then
                Me.fensavo_apply_calendar_adjustmentsOperationCompleted = AddressOf Me.Onfensavo_apply_calendar_adjustmentsOperationCompleted
            End If
            ' The same eleven-value array as the blocking call. In the Completed handler, an
            ' adjustment started here cannot be told apart from another one unless their userState
            ' values differ.
            Me.InvokeAsync("fensavo_apply_calendar_adjustments", New Object() {company_id, company_key, object_type, start_time, end_time, from_machine, to_machine, from_calendar, to_calendar, user, object_type_argument}, Me.fensavo_apply_calendar_adjustmentsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_apply_calendar_adjustmentsOperationCompleted(ByVal arg As Object)
            ' Subscribers get the Boolean in Results(0) and should check Error first, since a
            ' fault leaves no reply value.
            If (Not (Me.fensavo_apply_calendar_adjustmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_apply_calendar_adjustmentsCompleted(Me, New fensavo_apply_calendar_adjustmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_buffer_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_buffer_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes only company_id and company_key and blocks until the DataSet reply arrives.
            ' Faults throw from Invoke, as they do for the other operations.
            Dim results() As Object = Me.Invoke("fensavo_get_all_buffer_info", New Object() {company_id, company_key})
            ' As with the other DataSet replies, a reply without a DataSet element returns
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
